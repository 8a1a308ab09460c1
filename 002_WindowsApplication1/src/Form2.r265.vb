Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one preset table. Every slot and kazz are overwritten, so switching presets needs no
    ''' clearing step as long as each loader keeps writing all 40 rows.
    ''' </summary>
    Public Sub r2651()
        ' Each loader sets kazz first, and it cannot be worked out from the rows. Here the dmk2
        ' column adds up to 98 (7 + 3×6 + 3×5 + 2×4 + 4×3 + 11×2 + 16×1), not 115, so code that
        ' reads kazz should not expect it to equal that total.
        kazz = 115
        ' aa(1) to aa(6) add up to 100 here (20 + 47 + 9 + 6 + 8 + 10), and they do in r2653 and
        ' r2654 too. A new preset that keeps that total stays in line with the others.
        aa(1) = 20
        aa(2) = 47
        aa(3) = 9
        aa(4) = 6
        aa(5) = 8
        aa(6) = 10
        ' Rows are listed in non-increasing order of dmk2 (7, 6, 6, 6, 5...). Every dmk value uses
        ' three different digits from 1 to 6.
        dmk(1) = 256
        ' Row 1 holds the largest count in this preset, 7; rows below it never go higher.
        dmk2(1) = 7
        hhai(1) = 830

        ' dmk, dmk2 and hhai at the same index form one row, so moving or editing one column
        ' without the other two breaks the pairing.
        dmk(2) = 215
        dmk2(2) = 6
        hhai(2) = 1223

        dmk(3) = 213
        dmk2(3) = 6
        hhai(3) = 3885

        dmk(4) = 261
        dmk2(4) = 6
        hhai(4) = 2940

        dmk(5) = 245
        dmk2(5) = 5
        hhai(5) = 5160

        dmk(6) = 124
        dmk2(6) = 5
        hhai(6) = 7540

        dmk(7) = 152
        dmk2(7) = 5
        hhai(7) = 2374

        dmk(8) = 216
        dmk2(8) = 4
        hhai(8) = 1272

        dmk(9) = 251
        dmk2(9) = 4
        hhai(9) = 2692

        dmk(10) = 162
        dmk2(10) = 3
        hhai(10) = 3430

        dmk(11) = 126
        dmk2(11) = 3
        hhai(11) = 1763

        dmk(12) = 265
        dmk2(12) = 3
        hhai(12) = 1860

        dmk(13) = 456
        dmk2(13) = 3
        hhai(13) = 7526

        dmk(14) = 214
        dmk2(14) = 2
        hhai(14) = 2460

        dmk(15) = 263
        dmk2(15) = 2
        hhai(15) = 6515

        dmk(16) = 264
        dmk2(16) = 2
        hhai(16) = 3925

        dmk(17) = 254
        dmk2(17) = 2
        hhai(17) = 8760

        dmk(18) = 326
        dmk2(18) = 2
        hhai(18) = 21965

        dmk(19) = 423
        dmk2(19) = 2
        hhai(19) = 9735

        dmk(20) = 165
        dmk2(20) = 2
        hhai(20) = 5780

        dmk(21) = 526
        dmk2(21) = 2
        hhai(21) = 2780

        dmk(22) = 612
        dmk2(22) = 2
        hhai(22) = 35570

        dmk(23) = 651
        dmk2(23) = 2
        hhai(23) = 50665

        dmk(24) = 652
        dmk2(24) = 2
        hhai(24) = 3200

        dmk(25) = 234
        dmk2(25) = 1
        hhai(25) = 1930

        dmk(26) = 236
        dmk2(26) = 1
        hhai(26) = 1870

        dmk(27) = 243
        dmk2(27) = 1
        hhai(27) = 9070

        dmk(28) = 312
        dmk2(28) = 1
        hhai(28) = 19330

        dmk(29) = 314
        dmk2(29) = 1
        hhai(29) = 5540

        dmk(30) = 316
        dmk2(30) = 1
        hhai(30) = 2210

        dmk(31) = 325
        dmk2(31) = 1
        hhai(31) = 18570

        dmk(32) = 145
        dmk2(32) = 1
        hhai(32) = 8240

        dmk(33) = 342
        dmk2(33) = 1
        ' Row 33 has the largest hhai in this preset, 65750, under a count of only 1. This shows
        ' that rows are ordered by dmk2 alone and not by amount.
        hhai(33) = 65750

        dmk(34) = 351
        dmk2(34) = 1
        hhai(34) = 45110

        dmk(35) = 354
        dmk2(35) = 1
        hhai(35) = 39490

        dmk(36) = 364
        dmk2(36) = 1
        hhai(36) = 28040

        dmk(37) = 416
        dmk2(37) = 1
        hhai(37) = 7030

        dmk(38) = 246
        dmk2(38) = 1
        hhai(38) = 970

        dmk(39) = 125
        dmk2(39) = 1
        hhai(39) = 1920

        ' Row 40 is the last row written. The copy loop below reads exactly rows 1 to 40, so a
        ' preset with fewer rows would leave stale entries from an earlier preset.
        dmk(40) = 462
        dmk2(40) = 1
        hhai(40) = 8800

        ' This runs after all rows are set, so sdmk ends up with the same 40 combinations as dmk.
        ' Moving it earlier would copy the previous preset's values and leave the display list out
        ' of step.
        For k = 1 To 40
            ' For example, row 1 gives sdmk(1) = "256". sdmk holds the text form, while dmk keeps
            ' the number.
            sdmk(k) = dmk(k).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout as r2651, with kazz 53. Rows are again ordered by dmk2, from 4 down to 0.
    ''' </summary>
    Public Sub r2653()
        ' Here kazz does match the dmk2 total: 3×4 + 3×3 + 5×2 + 22×1 + 7×0 = 53. In r2651 and
        ' r2654 it does not, so the match should not be relied on.
        kazz = 53
        ' 28 + 40 + 6 + 11 + 6 + 9 = 100, the same total as the other presets.
        aa(1) = 28
        aa(2) = 40
        aa(3) = 6
        aa(4) = 11
        aa(5) = 6
        aa(6) = 9
        ' No combination repeats among the 40 rows of this preset, and each row uses three
        ' different digits from 1 to 6, as in r2651.
        dmk(1) = 126
        dmk2(1) = 4
        hhai(1) = 4120

        dmk(2) = 132
        dmk2(2) = 4
        hhai(2) = 4692

        dmk(3) = 213
        dmk2(3) = 4
        hhai(3) = 2470

        dmk(4) = 125
        dmk2(4) = 3
        hhai(4) = 4686

        dmk(5) = 215
        dmk2(5) = 3
        hhai(5) = 2020

        dmk(6) = 236
        dmk2(6) = 3
        hhai(6) = 7986

        ' Rows 7 to 11 carry a count of 2, and rows 12 to 33 a count of 1, which keeps the dmk2
        ' order non-increasing.
        dmk(7) = 246
        dmk2(7) = 2
        hhai(7) = 15660

        dmk(8) = 254
        dmk2(8) = 2
        hhai(8) = 8905

        dmk(9) = 263
        dmk2(9) = 2
        hhai(9) = 1665

        dmk(10) = 623
        dmk2(10) = 2
        hhai(10) = 11510

        dmk(11) = 635
        dmk2(11) = 2
        hhai(11) = 8230

        dmk(12) = 142
        dmk2(12) = 1
        hhai(12) = 2150

        dmk(13) = 243
        dmk2(13) = 1
        hhai(13) = 2500

        dmk(14) = 154
        dmk2(14) = 1
        hhai(14) = 6060

        dmk(15) = 251
        dmk2(15) = 1
        hhai(15) = 6190

        dmk(16) = 123
        dmk2(16) = 1
        hhai(16) = 3030

        dmk(17) = 256
        dmk2(17) = 1
        hhai(17) = 930

        dmk(18) = 135
        dmk2(18) = 1
        hhai(18) = 40780

        dmk(19) = 324
        dmk2(19) = 1
        hhai(19) = 1560

        dmk(20) = 325
        dmk2(20) = 1
        hhai(20) = 16400

        dmk(21) = 352
        dmk2(21) = 1
        hhai(21) = 3170

        dmk(22) = 412
        dmk2(22) = 1
        hhai(22) = 3790

        dmk(23) = 421
        dmk2(23) = 1
        hhai(23) = 12090

        dmk(24) = 426
        dmk2(24) = 1
        hhai(24) = 14250

        dmk(25) = 436
        dmk2(25) = 1
        hhai(25) = 19140

        dmk(26) = 452
        dmk2(26) = 1
        hhai(26) = 4320

        dmk(27) = 465
        dmk2(27) = 1
        hhai(27) = 36380

        dmk(28) = 524
        dmk2(28) = 1
        hhai(28) = 11970

        dmk(29) = 546
        dmk2(29) = 1
        hhai(29) = 11090

        ' Row 30 has the largest amount here, 65310, inside the count-1 group.
        dmk(30) = 563
        dmk2(30) = 1
        hhai(30) = 65310

        ' Rows 31 and 32 (234, 235) come after 563, so within one count the combinations are not
        ' in numeric order.
        dmk(31) = 234
        dmk2(31) = 1
        hhai(31) = 7460

        dmk(32) = 235
        dmk2(32) = 1
        hhai(32) = 2450

        dmk(33) = 642
        dmk2(33) = 1
        hhai(33) = 34260

        ' Rows 34 to 40 carry a count and amount of 0 but keep their combination, so the list
        ' still has 40 entries.
        dmk(34) = 253
        dmk2(34) = 0
        hhai(34) = 0

        dmk(35) = 156
        dmk2(35) = 0
        hhai(35) = 0

        dmk(36) = 162
        dmk2(36) = 0
        hhai(36) = 0

        dmk(37) = 261
        dmk2(37) = 0
        hhai(37) = 0

        dmk(38) = 163
        dmk2(38) = 0
        hhai(38) = 0

        dmk(39) = 264
        dmk2(39) = 0
        hhai(39) = 0

        dmk(40) = 265
        dmk2(40) = 0
        hhai(40) = 0
        ' The copy includes the zero rows, so sdmk(34) is "253" even though its count and amount
        ' are 0.
        For k = 1 To 40
            sdmk(k) = dmk(k).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout as r2651, with kazz 568; here dmk2 runs from 21 down to 4.
    ''' </summary>
    Public Sub r2654()
        ' kazz 568 is well above this preset's dmk2 total of 395, so it is set on its own and not
        ' summed from the rows.
        kazz = 568
        ' 16 + 42 + 7 + 9 + 13 + 13 = 100, the same total as the other two loaders.
        aa(1) = 16
        aa(2) = 42
        aa(3) = 7
        aa(4) = 9
        aa(5) = 13
        aa(6) = 13
        ' Counts in this preset fall from 21 to 4 and no row has 0, unlike r2653.
        dmk(1) = 265
        dmk2(1) = 21
        hhai(1) = 1723

        dmk(2) = 216
        dmk2(2) = 20
        hhai(2) = 3524

        dmk(3) = 256
        dmk2(3) = 18
        hhai(3) = 1820

        dmk(4) = 214
        dmk2(4) = 17
        hhai(4) = 3728

        dmk(5) = 236
        dmk2(5) = 15
        hhai(5) = 3453

        dmk(6) = 261
        dmk2(6) = 14
        hhai(6) = 3912

        dmk(7) = 263
        dmk2(7) = 14
        hhai(7) = 3402

        dmk(8) = 245
        dmk2(8) = 14
        hhai(8) = 1794

        dmk(9) = 124
        dmk2(9) = 13
        hhai(9) = 5219

        dmk(10) = 264
        dmk2(10) = 13
        hhai(10) = 2250

        dmk(11) = 125
        dmk2(11) = 13
        hhai(11) = 3704

        dmk(12) = 254
        dmk2(12) = 12
        hhai(12) = 5156

        dmk(13) = 246
        dmk2(13) = 12
        hhai(13) = 3094

        dmk(14) = 126
        dmk2(14) = 11
        hhai(14) = 4239

        dmk(15) = 215
        dmk2(15) = 11
        hhai(15) = 4142

        dmk(16) = 213
        dmk2(16) = 11
        hhai(16) = 2892

        dmk(17) = 235
        dmk2(17) = 10
        hhai(17) = 5488

        dmk(18) = 425
        dmk2(18) = 10
        hhai(18) = 6036

        ' Row 19 holds the largest amount here, 16245, in the middle of the table, because
        ' ordering again follows dmk2 only.
        dmk(19) = 512
        dmk2(19) = 10
        hhai(19) = 16245

        dmk(20) = 561
        dmk2(20) = 9
        hhai(20) = 12048

        dmk(21) = 625
        dmk2(21) = 9
        hhai(21) = 3200

        dmk(22) = 562
        dmk2(22) = 8
        hhai(22) = 6162

        dmk(23) = 624
        dmk2(23) = 8
        hhai(23) = 7232

        dmk(24) = 251
        dmk2(24) = 8
        hhai(24) = 2970

        dmk(25) = 123
        dmk2(25) = 7
        hhai(25) = 4465

        dmk(26) = 564
        dmk2(26) = 7
        hhai(26) = 14385

        dmk(27) = 234
        dmk2(27) = 7
        hhai(27) = 8542

        dmk(28) = 243
        dmk2(28) = 7
        hhai(28) = 5961

        dmk(29) = 654
        dmk2(29) = 7
        hhai(29) = 7407

        dmk(30) = 621
        dmk2(30) = 6
        hhai(30) = 4028

        dmk(31) = 426
        dmk2(31) = 6
        hhai(31) = 3693

        dmk(32) = 524
        dmk2(32) = 6
        hhai(32) = 4251

        dmk(33) = 652
        dmk2(33) = 6
        hhai(33) = 9020

        dmk(34) = 526
        dmk2(34) = 6
        hhai(34) = 4898

        dmk(35) = 152
        dmk2(35) = 5
        hhai(35) = 6532

        dmk(36) = 241
        dmk2(36) = 5
        hhai(36) = 3742

        dmk(37) = 162
        dmk2(37) = 5
        hhai(37) = 5548

        dmk(38) = 521
        dmk2(38) = 5
        hhai(38) = 7314

        dmk(39) = 523
        dmk2(39) = 5
        hhai(39) = 11106

        ' Row 40 is the only row with a count of 4, the lowest in this preset.
        dmk(40) = 325
        dmk2(40) = 4
        hhai(40) = 14332

        ' This copy is the same as in the other loaders. It must stay after row 40 so that sdmk
        ' matches this preset's dmk values.
        For k = 1 To 40
            sdmk(k) = dmk(k).ToString
        Next
    End Sub
End Class
