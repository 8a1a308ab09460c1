Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Precondition: aa must reach index 6, and dmk, dmk2, hhai and sdmk must reach index 40,
    ''' before this runs, or the first store throws. Each loader rewrites kazz, aa(1..6) and all 40
    ''' entries, so switching years leaves nothing stale in those slots.
    ''' </summary>
    Sub r2541()
        kazz = 406 'diem xuat phat
        ' Only slots 1 to 6 of aa are written. Slot 0, if the array has one, keeps its old value.
        ' Here the six counts sum to 100 (28+37+4+14+14+3).
        aa(1) = 28
        aa(2) = 37
        aa(3) = 4
        aa(4) = 14
        aa(5) = 14
        aa(6) = 3


        ' Entries are listed so dmk2 never rises from 1 to 40, e.g. 24, 21, 18, 15, 15; keep that
        ' order when adding or editing entries. Every code uses only the digits 1 to 6, no digit
        ' twice, and no code appears twice in one year.
        dmk(1) = 215
        ' dmk, dmk2 and hhai share the same index, so entry 1 is the triple 215, 24, 2006. Editing
        ' one array at an index without the other two pulls that entry apart.
        dmk2(1) = 24 'do lon dmk(x)
        hhai(1) = 2006
        dmk(2) = 214
        dmk2(2) = 21
        hhai(2) = 2376
        dmk(3) = 124
        dmk2(3) = 18
        hhai(3) = 2851
        ' The ordering rule allows ties. Entries 4 and 5 both hold 15, so either may come first. A
        ' new entry with 15 belongs after entry 3 (18) and before entry 6 (13).
        dmk(4) = 241
        dmk2(4) = 15
        hhai(4) = 3723
        dmk(5) = 245
        dmk2(5) = 15
        hhai(5) = 2359
        dmk(6) = 142
        dmk2(6) = 13
        hhai(6) = 4047
        dmk(7) = 254
        dmk2(7) = 13
        hhai(7) = 1647
        dmk(8) = 125
        dmk2(8) = 12
        hhai(8) = 1886
        dmk(9) = 152
        dmk2(9) = 11
        hhai(9) = 4432
        dmk(10) = 213
        dmk2(10) = 9
        hhai(10) = 3321
        dmk(11) = 126
        dmk2(11) = 8
        hhai(11) = 2776
        dmk(12) = 251
        dmk2(12) = 8
        hhai(12) = 2032
        dmk(13) = 123
        dmk2(13) = 8
        hhai(13) = 3227
        ' Digit order makes a distinct code. In this sub, 412 here and 124, 142, 214, 241 and 421
        ' are six separate entries built from the same three digits.
        dmk(14) = 412
        dmk2(14) = 8
        hhai(14) = 6973
        dmk(15) = 524
        dmk2(15) = 8
        hhai(15) = 3427
        dmk(16) = 542
        dmk2(16) = 8
        hhai(16) = 6668
        dmk(17) = 145
        dmk2(17) = 7
        hhai(17) = 2741
        dmk(18) = 452
        dmk2(18) = 7
        hhai(18) = 4912
        dmk(19) = 143
        dmk2(19) = 7
        hhai(19) = 7135
        dmk(20) = 243
        dmk2(20) = 7
        hhai(20) = 3661
        dmk(21) = 153
        dmk2(21) = 6
        hhai(21) = 8825
        dmk(22) = 521
        dmk2(22) = 6
        hhai(22) = 2640
        dmk(23) = 512
        dmk2(23) = 5
        hhai(23) = 8034
        dmk(24) = 231
        dmk2(24) = 5
        hhai(24) = 5186
        dmk(25) = 523
        dmk2(25) = 5
        hhai(25) = 8734
        dmk(26) = 246
        dmk2(26) = 5
        hhai(26) = 5484
        dmk(27) = 456
        dmk2(27) = 5
        hhai(27) = 7656
        dmk(28) = 426
        dmk2(28) = 4
        ' hhai follows no order of its own: 22315 here lies between 7656 and 5242. Only dmk2
        ' carries the ordering rule.
        hhai(28) = 22315
        dmk(29) = 235
        dmk2(29) = 4
        hhai(29) = 5242
        dmk(30) = 453
        dmk2(30) = 4
        hhai(30) = 17727
        dmk(31) = 216
        dmk2(31) = 4
        hhai(31) = 5907
        dmk(32) = 253
        dmk2(32) = 4
        hhai(32) = 4322
        dmk(33) = 514
        dmk2(33) = 4
        hhai(33) = 7342
        dmk(34) = 134
        dmk2(34) = 4
        hhai(34) = 13962
        dmk(35) = 234
        dmk2(35) = 4
        hhai(35) = 3812
        dmk(36) = 415
        dmk2(36) = 4
        hhai(36) = 2247
        dmk(37) = 421
        dmk2(37) = 4
        hhai(37) = 4225
        dmk(38) = 342
        dmk2(38) = 3
        hhai(38) = 7993
        dmk(39) = 356
        dmk2(39) = 3
        hhai(39) = 26326
        ' Entry 40 must stay at index 40, because the copy loop below stops there and would not
        ' reach a later index.
        dmk(40) = 465
        dmk2(40) = 3
        hhai(40) = 19086



        ' Runs last so each text copy matches the code just set; any later change to dmk needs
        ' this loop run again or sdmk goes out of step.
        For x As Integer = 1 To 40
            ' For whole-number codes the text is just the digits, so 215 becomes "215", with no
            ' padding or separators.
            sdmk(x) = dmk(x).ToString()
        Next

    End Sub
    ''' <summary>
    ''' Same layout and ordering rules as r2541, with its own starting value, counts and 40 entries.
    ''' </summary>
    Sub r2543()
        ' 176 replaces whatever kazz held before, such as 406 from r2541 or 564 from r2546,
        ' because each loader assigns kazz outright rather than adding to it.
        kazz = 176 'diem xuat phat
        ' These six counts sum to 101 (16+47+14+12+9+3), while those in r2541 and r2546 sum to
        ' 100, so the totals are not fixed across years.
        aa(1) = 16
        aa(2) = 47
        aa(3) = 14
        aa(4) = 12
        aa(5) = 9
        aa(6) = 3


        ' Here dmk2 falls from 11 at entry 1 to 1 at entry 40.
        dmk(1) = 254
        ' dmk2 starts at 11 and drops straight to 9 and then 6. Gaps are fine; only a rise from
        ' one entry to the next breaks the ordering.
        dmk2(1) = 11 'do lon dmk(x)
        hhai(1) = 2476
        dmk(2) = 235
        dmk2(2) = 9
        hhai(2) = 1486
        dmk(3) = 253
        dmk2(3) = 6
        hhai(3) = 3395
        dmk(4) = 245
        dmk2(4) = 6
        hhai(4) = 1250
        dmk(5) = 256
        dmk2(5) = 6
        hhai(5) = 3786
        dmk(6) = 213
        dmk2(6) = 5
        hhai(6) = 3044
        dmk(7) = 231
        dmk2(7) = 5
        hhai(7) = 3882
        dmk(8) = 142
        dmk2(8) = 5
        hhai(8) = 2874
        dmk(9) = 241
        dmk2(9) = 5
        hhai(9) = 3566
        dmk(10) = 324
        dmk2(10) = 5
        hhai(10) = 4084
        dmk(11) = 243
        dmk2(11) = 4
        hhai(11) = 2967
        dmk(12) = 216
        dmk2(12) = 4
        hhai(12) = 5637
        dmk(13) = 132
        dmk2(13) = 4
        hhai(13) = 8222
        dmk(14) = 234
        dmk2(14) = 4
        hhai(14) = 6750
        dmk(15) = 214
        dmk2(15) = 4
        hhai(15) = 3835
        dmk(16) = 215
        dmk2(16) = 4
        hhai(16) = 2715
        dmk(17) = 325
        dmk2(17) = 4
        hhai(17) = 3967
        dmk(18) = 423
        dmk2(18) = 4
        hhai(18) = 8175
        dmk(19) = 124
        dmk2(19) = 3
        hhai(19) = 2293
        dmk(20) = 143
        dmk2(20) = 3
        hhai(20) = 6170
        dmk(21) = 354
        dmk2(21) = 3
        hhai(21) = 23020
        dmk(22) = 251
        dmk2(22) = 3
        hhai(22) = 5190
        dmk(23) = 523
        dmk2(23) = 3
        hhai(23) = 3996
        ' From entry 24 through entry 39, dmk2 stays at 2, so sixteen entries tie and may be
        ' reordered among themselves without breaking the rule.
        dmk(24) = 134
        dmk2(24) = 2
        hhai(24) = 9265
        dmk(25) = 153
        dmk2(25) = 2
        hhai(25) = 21835
        dmk(26) = 341
        dmk2(26) = 2
        hhai(26) = 3260
        dmk(27) = 345
        dmk2(27) = 2
        hhai(27) = 9565
        dmk(28) = 351
        dmk2(28) = 2
        hhai(28) = 36135
        dmk(29) = 261
        dmk2(29) = 2
        hhai(29) = 22815
        dmk(30) = 415
        dmk2(30) = 2
        hhai(30) = 18225
        dmk(31) = 421
        dmk2(31) = 2
        hhai(31) = 2780
        dmk(32) = 263
        dmk2(32) = 2
        hhai(32) = 19265
        dmk(33) = 426
        dmk2(33) = 2
        hhai(33) = 28845
        dmk(34) = 431
        dmk2(34) = 2
        hhai(34) = 12365
        dmk(35) = 452
        dmk2(35) = 2
        hhai(35) = 3915
        dmk(36) = 314
        dmk2(36) = 2
        hhai(36) = 12665
        dmk(37) = 542
        dmk2(37) = 2
        hhai(37) = 4795
        dmk(38) = 562
        dmk2(38) = 2
        hhai(38) = 9730
        dmk(39) = 623
        dmk2(39) = 2
        hhai(39) = 40980
        ' 145 is the only entry here with dmk2 equal to 1, so it must stay last. A new entry with
        ' 2 goes before it, and a new entry with 1 goes beside it at the end.
        dmk(40) = 145
        dmk2(40) = 1
        hhai(40) = 5670


        ' The bound matches the table size. A 41st entry needs this bound raised, and dmk and sdmk
        ' must reach index 41 first.
        For x As Integer = 1 To 40
            sdmk(x) = dmk(x).ToString()

        Next

    End Sub
    ''' <summary>
    ''' Same layout and ordering rules as r2541, with its own starting value, counts and 40 entries.
    ''' </summary>
    Sub r2546()
        kazz = 564 'diem xuat phat
        ' These counts sum to 100 (16+43+6+18+13+4), the same as r2541, though the individual
        ' counts differ.
        aa(1) = 16
        aa(2) = 43
        aa(3) = 6
        aa(4) = 18
        aa(5) = 13
        aa(6) = 4


        ' Here dmk2 falls from 28 at entry 1 to 5 at entry 40.
        dmk(1) = 245
        ' The steepest fall in dmk2 comes first, 28 to 24 to 20. After that it drops by at most 2
        ' per entry, so new mid-range entries usually join a run of ties.
        dmk2(1) = 28 'do lon dmk(x)
        hhai(1) = 1533
        dmk(2) = 254
        dmk2(2) = 24
        hhai(2) = 2296
        dmk(3) = 215
        dmk2(3) = 20
        hhai(3) = 2733
        dmk(4) = 256
        dmk2(4) = 19
        hhai(4) = 3071
        dmk(5) = 425
        dmk2(5) = 18
        hhai(5) = 3483
        dmk(6) = 246
        dmk2(6) = 17
        hhai(6) = 2517
        dmk(7) = 241
        dmk2(7) = 16
        hhai(7) = 2808
        dmk(8) = 524
        dmk2(8) = 16
        hhai(8) = 3668
        dmk(9) = 251
        dmk2(9) = 14
        hhai(9) = 2694
        dmk(10) = 124
        dmk2(10) = 13
        hhai(10) = 2677
        dmk(11) = 243
        dmk2(11) = 12
        hhai(11) = 5098
        dmk(12) = 214
        dmk2(12) = 12
        hhai(12) = 2852
        dmk(13) = 235
        dmk2(13) = 11
        hhai(13) = 5500
        dmk(14) = 265
        dmk2(14) = 10
        hhai(14) = 5522
        dmk(15) = 213
        dmk2(15) = 10
        hhai(15) = 3376
        dmk(16) = 452
        dmk2(16) = 10
        hhai(16) = 3593
        dmk(17) = 216
        dmk2(17) = 10
        hhai(17) = 3648
        dmk(18) = 423
        dmk2(18) = 9
        hhai(18) = 11552
        dmk(19) = 125
        dmk2(19) = 9
        hhai(19) = 2866
        dmk(20) = 426
        dmk2(20) = 9
        hhai(20) = 7453
        dmk(21) = 152
        dmk2(21) = 9
        hhai(21) = 7374
        dmk(22) = 456
        dmk2(22) = 9
        hhai(22) = 5118
        dmk(23) = 234
        dmk2(23) = 9
        hhai(23) = 6127
        dmk(24) = 264
        dmk2(24) = 8
        hhai(24) = 5298
        dmk(25) = 145
        dmk2(25) = 8
        hhai(25) = 5071
        dmk(26) = 153
        dmk2(26) = 7
        hhai(26) = 20054
        dmk(27) = 523
        dmk2(27) = 7
        hhai(27) = 9304
        dmk(28) = 253
        dmk2(28) = 7
        hhai(28) = 3251
        dmk(29) = 562
        dmk2(29) = 7
        hhai(29) = 16557
        dmk(30) = 162
        dmk2(30) = 6
        hhai(30) = 10803
        dmk(31) = 521
        dmk2(31) = 6
        hhai(31) = 4765
        dmk(32) = 421
        dmk2(32) = 6
        hhai(32) = 5303
        dmk(33) = 142
        dmk2(33) = 6
        hhai(33) = 4936
        dmk(34) = 526
        dmk2(34) = 6
        hhai(34) = 15933
        dmk(35) = 542
        dmk2(35) = 6
        hhai(35) = 4186
        dmk(36) = 453
        dmk2(36) = 6
        hhai(36) = 19345
        dmk(37) = 261
        dmk2(37) = 5
        hhai(37) = 6668
        dmk(38) = 263
        dmk2(38) = 5
        hhai(38) = 4246
        dmk(39) = 126
        dmk2(39) = 5
        hhai(39) = 5794
        ' 231 also appears in r2541 as entry 24. The no-duplicate rule holds within one year only,
        ' so the same code may recur across loaders.
        dmk(40) = 231
        dmk2(40) = 5
        hhai(40) = 8220

        ' As in the other loaders, this loop must come after entry 40. Placed above the table, it
        ' would copy the codes left by the previously loaded year into sdmk.
        For x As Integer = 1 To 40
            sdmk(x) = dmk(x).ToString()

        Next

    End Sub
End Class
