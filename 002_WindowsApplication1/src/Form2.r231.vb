Partial Public Class Form2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads one complete table. Every slot from 1 to 40, aa(1) to aa(6) and kazz are overwritten,
    ''' so nothing is left over from a table loaded earlier.
    ''' </summary>
    Sub r2314()
        ' kazz is set on its own and is not derived from the rows below. The 40 dmk2 counts here
        ' add up to 222, not 292, so code that needs either figure has to read the one it means.
        kazz = 292
        ' The six aa values fall from 38 to 3 in this table and add up to 101 (38+28+15+12+5+3).
        aa(1) = 38
        aa(2) = 28
        aa(3) = 15
        aa(4) = 12
        aa(5) = 5
        aa(6) = 3

        ' Slot 0 of every array is never written. Each array must be sized to at least index 40
        ' (aa to at least 6) before this routine runs, or the first assignment throws.
        dmk(1) = 123
        ' dmk2 never rises from one slot to the next in this table. It runs 26, 19, 15, 11, 11 and
        ' so on down to 2 at slot 40, so slot 1 holds the largest count and equal counts share
        ' neighbouring slots.
        dmk2(1) = 26
        ' hhai follows no order of its own, because the rows are arranged by dmk2. A large hhai
        ' such as 21706 at slot 29 can sit well below a small one such as 954 at slot 1.
        hhai(1) = 954

        ' Every dmk value in all three tables is a three-digit number made of three different
        ' digits from 1 to 6, and no value repeats within a table.
        dmk(2) = 213
        dmk2(2) = 19
        hhai(2) = 1685

        dmk(3) = 132
        dmk2(3) = 15
        hhai(3) = 2104

        dmk(4) = 124
        dmk2(4) = 11
        hhai(4) = 1958


        dmk(5) = 214
        dmk2(5) = 11
        hhai(5) = 1786

        dmk(6) = 142
        dmk2(6) = 9
        hhai(6) = 2657

        dmk(7) = 231
        dmk2(7) = 8
        hhai(7) = 1417

        dmk(8) = 234
        dmk2(8) = 8
        hhai(8) = 2126

        dmk(9) = 134
        dmk2(9) = 6
        hhai(9) = 1946

        dmk(10) = 243
        dmk2(10) = 6
        hhai(10) = 3958

        dmk(11) = 126
        dmk2(11) = 5
        hhai(11) = 2882

        dmk(12) = 241
        dmk2(12) = 5
        hhai(12) = 5624

        dmk(13) = 125
        dmk2(13) = 5
        hhai(13) = 3922

        dmk(14) = 312
        dmk2(14) = 5
        hhai(14) = 2658

        dmk(15) = 423
        dmk2(15) = 5
        hhai(15) = 4316

        dmk(16) = 153
        dmk2(16) = 4
        hhai(16) = 9402

        dmk(17) = 136
        dmk2(17) = 4
        hhai(17) = 3777

        dmk(18) = 143
        dmk2(18) = 4
        hhai(18) = 3547

        dmk(19) = 215
        dmk2(19) = 4
        hhai(19) = 5902

        dmk(20) = 316
        dmk2(20) = 4
        hhai(20) = 6957

        dmk(21) = 342
        dmk2(21) = 4
        hhai(21) = 4765

        dmk(22) = 421
        dmk2(22) = 4
        hhai(22) = 4732


        dmk(23) = 152
        dmk2(23) = 4
        hhai(23) = 3957


        dmk(24) = 146
        dmk2(24) = 3
        hhai(24) = 4266


        ' hhai values can repeat: slot 25 (dmk 314) and slot 28 (dmk 325) both hold 4823, so an
        ' hhai value does not identify a row.
        dmk(25) = 314
        dmk2(25) = 3
        hhai(25) = 4823

        dmk(26) = 235
        dmk2(26) = 3
        hhai(26) = 4216


        dmk(27) = 324
        dmk2(27) = 3
        hhai(27) = 3306

        dmk(28) = 325
        dmk2(28) = 3
        hhai(28) = 4823

        dmk(29) = 154
        dmk2(29) = 3
        hhai(29) = 21706

        dmk(30) = 346
        dmk2(30) = 3
        hhai(30) = 4970

        dmk(31) = 361
        dmk2(31) = 3
        hhai(31) = 18590

        dmk(32) = 412
        dmk2(32) = 3
        hhai(32) = 5526

        dmk(33) = 135
        dmk2(33) = 3
        hhai(33) = 3016

        dmk(34) = 246
        dmk2(34) = 3
        hhai(34) = 2763

        dmk(35) = 425
        dmk2(35) = 3
        hhai(35) = 20970

        dmk(36) = 145
        dmk2(36) = 2
        hhai(36) = 3370

        dmk(37) = 162
        dmk2(37) = 2
        hhai(37) = 21545

        dmk(38) = 251
        dmk2(38) = 2
        hhai(38) = 6875

        dmk(39) = 345
        dmk2(39) = 2
        hhai(39) = 13320

        dmk(40) = 253
        dmk2(40) = 2
        hhai(40) = 18965

        ' dmk is a String array, so each integer literal above was already stored as its decimal
        ' text (123 becomes "123"). This copy gives sdmk the same text in slots 1 to 40.
        For i = 1 To 40
            ' This copy has to come after the last dmk assignment, since it reads slots 1 to 40 as
            ' they stand at that point.
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout as r2314 with a smaller total. Ties in dmk2 stay together, so entries with equal
    ''' counts sit next to each other.
    ''' </summary>
    Sub r2315()
        ' Here the 40 dmk2 counts add up to 143 against a kazz of 173, so the two again differ.
        kazz = 173
        ' This aa set adds up to 100 rather than the 101 of r2314, so the six values are not held
        ' to a fixed total.
        aa(1) = 38
        aa(2) = 26
        aa(3) = 18
        aa(4) = 8
        aa(5) = 7
        aa(6) = 3

        ' Slot positions are not stable between tables: 213 is slot 2 in r2314 but slot 1 here,
        ' and 123 moves from slot 1 to slot 3. A slot index therefore only means something
        ' together with the table that was loaded.
        dmk(1) = 213
        dmk2(1) = 15
        hhai(1) = 1120

        dmk(2) = 132
        dmk2(2) = 9
        hhai(2) = 1882

        dmk(3) = 123
        dmk2(3) = 9
        hhai(3) = 1480

        dmk(4) = 125
        dmk2(4) = 7
        hhai(4) = 3240

        dmk(5) = 231
        dmk2(5) = 7
        hhai(5) = 1374

        dmk(6) = 134
        dmk2(6) = 6
        hhai(6) = 2745

        dmk(7) = 153
        dmk2(7) = 6
        hhai(7) = 6290


        dmk(8) = 215
        dmk2(8) = 5
        hhai(8) = 3544


        dmk(9) = 152
        dmk2(9) = 5
        hhai(9) = 2876

        dmk(10) = 154
        dmk2(10) = 4
        hhai(10) = 19585

        dmk(11) = 126
        dmk2(11) = 4
        hhai(11) = 3852

        dmk(12) = 312
        dmk2(12) = 4
        hhai(12) = 1535

        dmk(13) = 325
        dmk2(13) = 4
        hhai(13) = 2702

        dmk(14) = 234
        dmk2(14) = 3
        hhai(14) = 3780

        dmk(15) = 124
        dmk2(15) = 3
        hhai(15) = 4373

        dmk(16) = 315
        dmk2(16) = 3
        hhai(16) = 8710

        dmk(17) = 316
        dmk2(17) = 3
        hhai(17) = 8920

        dmk(18) = 214
        dmk2(18) = 3
        hhai(18) = 1750

        dmk(19) = 326
        dmk2(19) = 3
        hhai(19) = 3656

        dmk(20) = 523
        dmk2(20) = 3
        hhai(20) = 3010

        dmk(21) = 235
        ' From this slot through slot 37 the count is 2, seventeen rows in a row, before it drops
        ' to 1 for the last three.
        dmk2(21) = 2
        hhai(21) = 3640

        dmk(22) = 256
        dmk2(22) = 2
        hhai(22) = 10475

        dmk(23) = 136
        dmk2(23) = 2
        hhai(23) = 5920

        dmk(24) = 314
        dmk2(24) = 2
        hhai(24) = 13120

        dmk(25) = 135
        dmk2(25) = 2
        hhai(25) = 4840

        dmk(26) = 143
        dmk2(26) = 2
        hhai(26) = 8690

        dmk(27) = 216
        dmk2(27) = 2
        hhai(27) = 9355


        dmk(28) = 156
        dmk2(28) = 2
        hhai(28) = 2800

        dmk(29) = 362
        dmk2(29) = 2
        hhai(29) = 20395

        dmk(30) = 412
        dmk2(30) = 2
        hhai(30) = 9020

        dmk(31) = 413
        dmk2(31) = 2
        hhai(31) = 25260

        dmk(32) = 415
        dmk2(32) = 2
        hhai(32) = 16670

        dmk(33) = 421
        dmk2(33) = 2
        hhai(33) = 13875

        dmk(34) = 425
        dmk2(34) = 2
        hhai(34) = 16770

        dmk(35) = 162
        dmk2(35) = 2
        hhai(35) = 5555

        dmk(36) = 612
        dmk2(36) = 2
        hhai(36) = 26265

        dmk(37) = 625
        dmk2(37) = 2
        hhai(37) = 11225


        dmk(38) = 342
        dmk2(38) = 1
        hhai(38) = 5250

        dmk(39) = 345
        dmk2(39) = 1
        hhai(39) = 1780

        dmk(40) = 346
        dmk2(40) = 1
        hhai(40) = 10920


        For i = 1 To 40
            ' Runs after all 40 dmk slots are set, so sdmk matches this table and no text from a
            ' previously loaded table survives in slots 1 to 40.
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout again. From slot 18 on, each of these combinations occurred only once, so its
    ''' hhai is the payout of that single case.
    ''' </summary>
    Sub r2316()
        ' kazz 84 again exceeds the dmk2 total, which is 75 here: 8+5+4+4, five 3s, eight 2s and
        ' twenty-three 1s.
        kazz = 84
        aa(1) = 38
        aa(2) = 30
        aa(3) = 13
        aa(4) = 5
        aa(5) = 5
        ' Unlike the other two tables, aa is not in descending order here. aa(6) is 10, above
        ' aa(4) and aa(5) at 5, while the total is 101 again.
        aa(6) = 10

        dmk(1) = 123
        ' dmk2 still never rises from slot to slot, but the top count is only 8, so more than half
        ' the slots hold a count of 1.
        dmk2(1) = 8
        hhai(1) = 1362

        dmk(2) = 213
        dmk2(2) = 5
        hhai(2) = 1396

        dmk(3) = 126
        dmk2(3) = 4
        hhai(3) = 1157

        dmk(4) = 231
        dmk2(4) = 4
        hhai(4) = 1430

        dmk(5) = 136
        dmk2(5) = 3
        hhai(5) = 4846

        dmk(6) = 124
        dmk2(6) = 3
        hhai(6) = 3603

        dmk(7) = 134
        dmk2(7) = 3
        hhai(7) = 1590

        dmk(8) = 235
        dmk2(8) = 3
        hhai(8) = 2773

        dmk(9) = 243
        dmk2(9) = 3
        hhai(9) = 3436

        dmk(10) = 132
        dmk2(10) = 2
        hhai(10) = 2490

        dmk(11) = 125
        dmk2(11) = 2
        hhai(11) = 3875

        dmk(12) = 216
        dmk2(12) = 2
        hhai(12) = 1060

        dmk(13) = 256
        dmk2(13) = 2
        hhai(13) = 24600

        dmk(14) = 312
        dmk2(14) = 2
        hhai(14) = 1860

        dmk(15) = 352
        dmk2(15) = 2
        hhai(15) = 51265

        dmk(16) = 426
        dmk2(16) = 2
        hhai(16) = 6275

        dmk(17) = 523
        dmk2(17) = 2
        hhai(17) = 14595

        dmk(18) = 143
        dmk2(18) = 1
        hhai(18) = 4060

        dmk(19) = 153
        dmk2(19) = 1
        hhai(19) = 5150

        dmk(20) = 156
        dmk2(20) = 1
        hhai(20) = 3200

        dmk(21) = 236
        dmk2(21) = 1
        hhai(21) = 650

        dmk(22) = 162
        dmk2(22) = 1
        hhai(22) = 6730

        dmk(23) = 245
        dmk2(23) = 1
        ' The largest hhai in this table, 93190, sits at slot 23 among the count-1 rows, far from
        ' slot 1.
        hhai(23) = 93190

        dmk(24) = 254
        dmk2(24) = 1
        hhai(24) = 5380

        dmk(25) = 163
        dmk2(25) = 1
        hhai(25) = 5280

        dmk(26) = 261
        dmk2(26) = 1
        hhai(26) = 7140

        dmk(27) = 164
        dmk2(27) = 1
        hhai(27) = 13260

        dmk(28) = 314
        dmk2(28) = 1
        hhai(28) = 4480

        dmk(29) = 315
        dmk2(29) = 1
        hhai(29) = 2900

        dmk(30) = 324
        dmk2(30) = 1
        hhai(30) = 6090

        dmk(31) = 342
        dmk2(31) = 1
        hhai(31) = 5220

        dmk(32) = 135
        dmk2(32) = 1
        hhai(32) = 1140

        dmk(33) = 356
        dmk2(33) = 1
        hhai(33) = 29920

        dmk(34) = 362
        dmk2(34) = 1
        hhai(34) = 3410

        dmk(35) = 413
        dmk2(35) = 1
        hhai(35) = 5970

        dmk(36) = 421
        dmk2(36) = 1
        hhai(36) = 5700

        dmk(37) = 214
        dmk2(37) = 1
        hhai(37) = 3100

        dmk(38) = 215
        dmk2(38) = 1
        hhai(38) = 1640

        dmk(39) = 532
        dmk2(39) = 1
        hhai(39) = 11330

        dmk(40) = 563
        dmk2(40) = 1
        hhai(40) = 21640

        For i = 1 To 40
            ' Same copy as in the other routines: all 40 sdmk slots are rewritten, so whichever
            ' routine ran last decides their text.
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

End Class
