' Three parameterless subs each fill the same form-level fields with one fixed table of values: a
' single value in kazz, six values in aa(1) to aa(6), and forty rows spread across the parallel
' arrays dmk, dmk2 and hhai, with sdmk receiving the text form of each dmk entry. None of them
' takes arguments or reads these fields first, so each call overwrites whatever an earlier call
' stored at the same indexes, and the sub called last decides what later code sees. Index 0 of
' every array is never written, and each array must reach index 40, or the assignments throw
' IndexOutOfRangeException. Within each table, rows are ordered by dmk2 from highest to lowest,
' and every dmk value is a three-digit number made of distinct digits from 1 to 6.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the first table; its dmk2 column falls from 13 at row 1 to 3 at rows 33 to 40, so row
    ''' 1 always holds the largest dmk2 value of this set.
    ''' </summary>
    Sub r3641()
        kazz = 322
        ' Slot 0 of aa stays untouched, as it does for every array filled here, so code reading
        ' these values must start at index 1.
        aa(1) = 26
        aa(2) = 7
        aa(3) = 35
        aa(4) = 18
        aa(5) = 4
        aa(6) = 11

        ' Each row i is the triple dmk(i), dmk2(i), hhai(i). The three arrays must be edited
        ' together, because shifting a row in one array would pair it with another row's values in
        ' the others. Ties in dmk2 (rows 4 to 6 all hold 9) follow no order by dmk or hhai.
        dmk(1) = 361
        dmk2(1) = 13
        hhai(1) = 2846

        dmk(2) = 314
        dmk2(2) = 12
        hhai(2) = 1993

        dmk(3) = 136
        dmk2(3) = 10
        hhai(3) = 2120

        dmk(4) = 316
        dmk2(4) = 9
        hhai(4) = 1648

        dmk(5) = 346
        dmk2(5) = 9
        hhai(5) = 1987

        dmk(6) = 143
        dmk2(6) = 9
        hhai(6) = 3440

        dmk(7) = 345
        dmk2(7) = 8
        hhai(7) = 6126

        dmk(8) = 132
        dmk2(8) = 8
        hhai(8) = 4535

        dmk(9) = 146
        dmk2(9) = 8
        hhai(9) = 5556

        dmk(10) = 364
        dmk2(10) = 8
        hhai(10) = 3850

        dmk(11) = 431
        dmk2(11) = 8
        hhai(11) = 3893

        dmk(12) = 326
        dmk2(12) = 7
        hhai(12) = 4178

        dmk(13) = 163
        dmk2(13) = 7
        hhai(13) = 6874

        dmk(14) = 436
        dmk2(14) = 6
        hhai(14) = 6821

        dmk(15) = 461
        dmk2(15) = 6
        hhai(15) = 7655

        dmk(16) = 634
        dmk2(16) = 6
        hhai(16) = 3865

        dmk(17) = 324
        dmk2(17) = 5
        hhai(17) = 6100

        dmk(18) = 421
        dmk2(18) = 5
        hhai(18) = 12646

        dmk(19) = 312
        dmk2(19) = 5
        hhai(19) = 2828

        dmk(20) = 123
        dmk2(20) = 5
        hhai(20) = 3864

        dmk(21) = 315
        dmk2(21) = 5
        hhai(21) = 4124

        dmk(22) = 463
        dmk2(22) = 5
        hhai(22) = 5786

        dmk(23) = 612
        dmk2(23) = 5
        hhai(23) = 7670

        dmk(24) = 134
        dmk2(24) = 5
        hhai(24) = 1256

        dmk(25) = 135
        dmk2(25) = 4
        hhai(25) = 5470

        dmk(26) = 423
        dmk2(26) = 4
        hhai(26) = 21195

        dmk(27) = 342
        dmk2(27) = 4
        hhai(27) = 12895

        dmk(28) = 145
        dmk2(28) = 4
        hhai(28) = 4152

        dmk(29) = 124
        dmk2(29) = 4
        hhai(29) = 2840

        dmk(30) = 142
        dmk2(30) = 4
        hhai(30) = 15957

        dmk(31) = 164
        dmk2(31) = 4
        hhai(31) = 6002

        dmk(32) = 413
        dmk2(32) = 4
        hhai(32) = 3390

        dmk(33) = 416
        dmk2(33) = 3
        hhai(33) = 7366

        dmk(34) = 165
        dmk2(34) = 3
        hhai(34) = 14496

        dmk(35) = 215
        dmk2(35) = 3
        hhai(35) = 20470

        dmk(36) = 216
        dmk2(36) = 3
        hhai(36) = 24480

        dmk(37) = 356
        dmk2(37) = 3
        hhai(37) = 6936

        dmk(38) = 231
        dmk2(38) = 3
        hhai(38) = 5723

        dmk(39) = 153
        dmk2(39) = 3
        hhai(39) = 3770

        dmk(40) = 365
        dmk2(40) = 3
        hhai(40) = 3576

        ' Rebuilds the text copies only after all forty dmk values are set. If rows are added or
        ' removed, this loop's upper bound of 40 must change with them, or sdmk keeps stale
        ' strings from an earlier call. For row 1 here, 361 becomes "361".
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub


    ''' <summary>
    ''' Loads the second table, which has the largest kazz of the three (585) and the widest dmk2
    ''' spread, falling from 26 at row 1 to 5 at rows 37 to 40.
    ''' </summary>
    Sub r3642()
        kazz = 585
        aa(1) = 17
        aa(2) = 14
        aa(3) = 38
        aa(4) = 15
        aa(5) = 6
        aa(6) = 11

        ' Row order is set by dmk2 alone, so the same dmk value sits at different rows in
        ' different tables: 324 is row 1 here but row 17 in the first table.
        dmk(1) = 324
        dmk2(1) = 26
        hhai(1) = 4756

        dmk(2) = 346
        dmk2(2) = 21
        hhai(2) = 2186

        dmk(3) = 326
        dmk2(3) = 18
        hhai(3) = 3646

        dmk(4) = 364
        dmk2(4) = 18
        hhai(4) = 1900

        dmk(5) = 312
        dmk2(5) = 14
        hhai(5) = 4057

        dmk(6) = 361
        dmk2(6) = 14
        hhai(6) = 4792

        dmk(7) = 316
        dmk2(7) = 14
        hhai(7) = 3704

        dmk(8) = 362
        dmk2(8) = 13
        hhai(8) = 3183

        dmk(9) = 132
        dmk2(9) = 12
        hhai(9) = 4049

        dmk(10) = 345
        dmk2(10) = 12
        hhai(10) = 2468

        dmk(11) = 436
        dmk2(11) = 12
        hhai(11) = 5378

        dmk(12) = 314
        dmk2(12) = 11
        hhai(12) = 2901

        dmk(13) = 234
        dmk2(13) = 11
        hhai(13) = 3599

        dmk(14) = 124
        dmk2(14) = 10
        hhai(14) = 5221

        dmk(15) = 342
        dmk2(15) = 10
        hhai(15) = 1986

        dmk(16) = 236
        dmk2(16) = 10
        hhai(16) = 2544

        dmk(17) = 143
        dmk2(17) = 10
        hhai(17) = 6917

        dmk(18) = 341
        dmk2(18) = 9
        hhai(18) = 3071

        dmk(19) = 162
        dmk2(19) = 8
        hhai(19) = 16026

        dmk(20) = 134
        dmk2(20) = 8
        hhai(20) = 3416

        dmk(21) = 136
        dmk2(21) = 8
        hhai(21) = 3028

        dmk(22) = 123
        dmk2(22) = 8
        hhai(22) = 7483

        dmk(23) = 235
        dmk2(23) = 7
        hhai(23) = 6062

        dmk(24) = 435
        dmk2(24) = 7
        hhai(24) = 4351

        dmk(25) = 356
        dmk2(25) = 7
        hhai(25) = 4460

        dmk(26) = 463
        dmk2(26) = 7
        hhai(26) = 6712

        dmk(27) = 623
        dmk2(27) = 7
        hhai(27) = 10645

        dmk(28) = 413
        dmk2(28) = 6
        hhai(28) = 9290

        dmk(29) = 423
        dmk2(29) = 6
        hhai(29) = 7086

        dmk(30) = 431
        dmk2(30) = 6
        hhai(30) = 19458

        dmk(31) = 432
        dmk2(31) = 6
        hhai(31) = 8935

        dmk(32) = 325
        dmk2(32) = 6
        hhai(32) = 3198

        dmk(33) = 163
        dmk2(33) = 6
        hhai(33) = 7221

        dmk(34) = 246
        dmk2(34) = 6
        hhai(34) = 7403

        dmk(35) = 351
        dmk2(35) = 6
        hhai(35) = 10320

        dmk(36) = 634
        dmk2(36) = 6
        hhai(36) = 5908

        dmk(37) = 216
        dmk2(37) = 5
        hhai(37) = 8246

        dmk(38) = 513
        dmk2(38) = 5
        hhai(38) = 20202

        dmk(39) = 561
        dmk2(39) = 5
        ' hhai is not sorted. This row holds 48386, far above its neighbours, so nothing may
        ' assume that hhai rises or falls along with dmk2.
        hhai(39) = 48386

        dmk(40) = 231
        dmk2(40) = 5
        hhai(40) = 6684

        ' Same refresh as in the first loader. Without it, sdmk would still show the previous
        ' table's dmk values while dmk, dmk2 and hhai hold this one.
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Loads the third table; dmk2 falls from 22 to 5 here. Row 40 holds 123, which the first table
    ''' places at row 20 and the second at row 22, so a row index only has meaning within one table.
    ''' </summary>
    Sub r3645()
        kazz = 525
        aa(1) = 16
        aa(2) = 8
        aa(3) = 39
        aa(4) = 15
        aa(5) = 10
        aa(6) = 12

        ' The first rows show the dmk2 ordering still holds when hhai runs the other way: row 1
        ' has the highest dmk2 (22) but a smaller hhai (1547) than row 2 (2061).
        dmk(1) = 346
        dmk2(1) = 22
        hhai(1) = 1547

        dmk(2) = 345
        dmk2(2) = 17
        hhai(2) = 2061

        dmk(3) = 354
        dmk2(3) = 16
        hhai(3) = 3866

        dmk(4) = 361
        dmk2(4) = 16
        hhai(4) = 3684

        dmk(5) = 365
        dmk2(5) = 15
        hhai(5) = 2812

        dmk(6) = 364
        dmk2(6) = 14
        hhai(6) = 3057

        dmk(7) = 314
        dmk2(7) = 12
        hhai(7) = 2854

        dmk(8) = 463
        dmk2(8) = 12
        hhai(8) = 7987

        dmk(9) = 135
        dmk2(9) = 11
        hhai(9) = 4894

        dmk(10) = 435
        dmk2(10) = 10
        hhai(10) = 6375

        dmk(11) = 341
        dmk2(11) = 10
        hhai(11) = 4096

        dmk(12) = 536
        dmk2(12) = 10
        hhai(12) = 9508

        dmk(13) = 362
        dmk2(13) = 9
        hhai(13) = 5257

        dmk(14) = 356
        dmk2(14) = 9
        hhai(14) = 5395

        dmk(15) = 134
        dmk2(15) = 8
        hhai(15) = 2158

        dmk(16) = 431
        dmk2(16) = 8
        hhai(16) = 9168

        dmk(17) = 316
        dmk2(17) = 8
        hhai(17) = 2368

        dmk(18) = 324
        dmk2(18) = 8
        hhai(18) = 6558

        dmk(19) = 326
        dmk2(19) = 8
        hhai(19) = 4683

        dmk(20) = 315
        dmk2(20) = 7
        hhai(20) = 4687

        dmk(21) = 351
        dmk2(21) = 7
        hhai(21) = 4632

        dmk(22) = 143
        dmk2(22) = 7
        hhai(22) = 5058

        dmk(23) = 653
        dmk2(23) = 7
        hhai(23) = 13940

        dmk(24) = 163
        dmk2(24) = 6
        hhai(24) = 4803

        dmk(25) = 312
        dmk2(25) = 6
        hhai(25) = 8321

        dmk(26) = 136
        dmk2(26) = 6
        hhai(26) = 3223

        dmk(27) = 465
        dmk2(27) = 6
        hhai(27) = 12416

        dmk(28) = 352
        dmk2(28) = 6
        hhai(28) = 6060

        dmk(29) = 563
        dmk2(29) = 6
        hhai(29) = 8841

        dmk(30) = 613
        dmk2(30) = 6
        hhai(30) = 7211

        dmk(31) = 634
        dmk2(31) = 6
        hhai(31) = 2946

        dmk(32) = 145
        dmk2(32) = 6
        hhai(32) = 7998

        dmk(33) = 236
        dmk2(33) = 5
        hhai(33) = 20148

        dmk(34) = 241
        dmk2(34) = 5
        hhai(34) = 10542

        dmk(35) = 534
        dmk2(35) = 5
        hhai(35) = 3844

        dmk(36) = 342
        dmk2(36) = 5
        hhai(36) = 5594

        dmk(37) = 542
        dmk2(37) = 5
        hhai(37) = 21404

        dmk(38) = 416
        dmk2(38) = 5
        hhai(38) = 6936

        dmk(39) = 243
        dmk2(39) = 5
        hhai(39) = 19390

        dmk(40) = 123
        dmk2(40) = 5
        hhai(40) = 3906

        ' Runs last, so sdmk(40) gets "123" from this table rather than a string left over from
        ' whichever loader ran before.
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

End Class
