Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one round. Every slot 1 to 40 of dmk, dmk2 and hhai is overwritten, as are aa 1 to 6
    ''' and kazz. Calling another round's method therefore replaces this data completely.
    ''' </summary>
    Public Sub r6254()
        kazz = 49
        aa(1) = 12
        aa(2) = 35
        aa(3) = 4
        aa(4) = 8
        aa(5) = 18
        aa(6) = 22
        ' In all three rounds, entries are listed with dmk2 never increasing from slot 1 to slot
        ' 40. Code that relies on this order must keep it if entries are added or moved.
        dmk(1) = 216
        ' Each slot i is one entry spread across three parallel arrays: dmk(i), dmk2(i) and
        ' hhai(i). When an entry is moved, all three must move together, or values from different
        ' entries end up mixed. Slot 1, for example, reads 216, 4 and 2052.
        dmk2(1) = 4
        hhai(1) = 2052
        dmk(2) = 526
        dmk2(2) = 3
        hhai(2) = 4300
        ' From this slot on, dmk2 drops in blocks. Slot 1 is 4 and slot 2 is 3. Slots 3 to 11 are
        ' 2 (nine entries), slots 12 to 35 are 1 (twenty-four) and slots 36 to 40 are 0 (five),
        ' giving 40 in all.
        dmk(3) = 124
        dmk2(3) = 2
        hhai(3) = 2635
        dmk(4) = 264
        dmk2(4) = 2
        hhai(4) = 5090
        dmk(5) = 265
        dmk2(5) = 2
        hhai(5) = 5670
        dmk(6) = 362
        dmk2(6) = 2
        ' hhai is not sorted within a dmk2 block. Slot 6 holds 17395 between slot 5's 5670 and
        ' slot 7's 6650, so only the dmk2 order can be relied on.
        hhai(6) = 17395
        dmk(7) = 465
        dmk2(7) = 2
        hhai(7) = 6650
        dmk(8) = 162
        dmk2(8) = 2
        hhai(8) = 4395
        dmk(9) = 625
        dmk2(9) = 2
        hhai(9) = 1650
        dmk(10) = 641
        dmk2(10) = 2
        hhai(10) = 22170
        dmk(11) = 653
        dmk2(11) = 2
        hhai(11) = 19620
        dmk(12) = 256
        dmk2(12) = 1
        hhai(12) = 2570
        dmk(13) = 261
        dmk2(13) = 1
        hhai(13) = 8460
        dmk(14) = 263
        dmk2(14) = 1
        hhai(14) = 5180
        dmk(15) = 125
        dmk2(15) = 1
        hhai(15) = 6560
        dmk(16) = 213
        dmk2(16) = 1
        hhai(16) = 6660
        dmk(17) = 214
        dmk2(17) = 1
        hhai(17) = 2750
        dmk(18) = 423
        dmk2(18) = 1
        hhai(18) = 2900
        dmk(19) = 452
        dmk2(19) = 1
        hhai(19) = 2700
        dmk(20) = 215
        dmk2(20) = 1
        hhai(20) = 7780
        dmk(21) = 521
        dmk2(21) = 1
        hhai(21) = 10750
        dmk(22) = 123
        dmk2(22) = 1
        hhai(22) = 850
        dmk(23) = 536
        dmk2(23) = 1
        hhai(23) = 23340
        dmk(24) = 543
        dmk2(24) = 1
        ' At 49130, slot 24 holds the largest hhai of this round, well inside the dmk2 = 1 block
        ' rather than at either end.
        hhai(24) = 49130
        dmk(25) = 561
        dmk2(25) = 1
        hhai(25) = 11870
        dmk(26) = 562
        dmk2(26) = 1
        hhai(26) = 3310
        dmk(27) = 563
        dmk2(27) = 1
        hhai(27) = 16810
        ' No dmk value appears twice in this round. Each one is three digits long, with no digit
        ' repeated and every digit between 1 and 6. A new entry that breaks this pattern would
        ' stand out from the rest of the table.
        dmk(28) = 612
        dmk2(28) = 1
        hhai(28) = 8400
        dmk(29) = 621
        dmk2(29) = 1
        hhai(29) = 1840
        dmk(30) = 231
        dmk2(30) = 1
        hhai(30) = 3770
        dmk(31) = 235
        dmk2(31) = 1
        hhai(31) = 33980
        dmk(32) = 645
        dmk2(32) = 1
        hhai(32) = 20360
        dmk(33) = 651
        dmk2(33) = 1
        hhai(33) = 1880
        dmk(34) = 246
        dmk2(34) = 1
        hhai(34) = 9240
        dmk(35) = 654
        dmk2(35) = 1
        hhai(35) = 1970
        dmk(36) = 146
        ' Slots 36 to 40 carry dmk2 = 0, and all five share the same hhai value.
        dmk2(36) = 0
        hhai(36) = 5555
        dmk(37) = 152
        dmk2(37) = 0
        hhai(37) = 5555
        dmk(38) = 153
        dmk2(38) = 0
        hhai(38) = 5555
        dmk(39) = 154
        dmk2(39) = 0
        hhai(39) = 5555
        dmk(40) = 156
        dmk2(40) = 0
        hhai(40) = 5555
        ' This copy has to come after all dmk slots are set, or sdmk would hold the previous
        ' round's text.
        Dim i As Integer
        ' The loop bounds match the 1 to 40 slot range, so every text entry is refreshed. For
        ' example, dmk(36) = 146 gives sdmk(36) = "146". Slot 0 of sdmk is not touched.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout as r6254. Here the dmk2 values run from 9 down to 1.
    ''' </summary>
    Public Sub r6253()
        ' kazz, aa 1 to 6 and all 40 slots are set again here, the same fields r6254 writes.
        ' Whichever round method runs last decides the data, and nothing from an earlier round
        ' survives in these slots.
        kazz = 153
        aa(1) = 18
        aa(2) = 31
        aa(3) = 11
        aa(4) = 9
        aa(5) = 10
        aa(6) = 21
        ' The same dmk value can sit in a different slot in each round. 216 is slot 1 in r6254 and
        ' r6251 but slot 6 here, so a slot number does not identify the same entry across rounds.
        dmk(1) = 261
        ' The dmk2 blocks here are as follows. Slot 1 is 9, slot 2 is 7 and slot 3 is 6. Slots 4
        ' to 6 are 4 (three entries), 7 to 20 are 3 (fourteen), 21 to 38 are 2 (eighteen) and 39
        ' to 40 are 1 (two), adding up to 40.
        dmk2(1) = 9
        hhai(1) = 2283
        dmk(2) = 126
        dmk2(2) = 7
        hhai(2) = 2751
        dmk(3) = 635
        dmk2(3) = 6
        hhai(3) = 3126
        dmk(4) = 265
        dmk2(4) = 4
        hhai(4) = 1090
        dmk(5) = 612
        dmk2(5) = 4
        hhai(5) = 3070
        dmk(6) = 216
        dmk2(6) = 4
        hhai(6) = 5020
        dmk(7) = 235
        dmk2(7) = 3
        hhai(7) = 1063
        dmk(8) = 253
        dmk2(8) = 3
        hhai(8) = 2733
        dmk(9) = 256
        dmk2(9) = 3
        hhai(9) = 2283
        dmk(10) = 132
        dmk2(10) = 3
        hhai(10) = 4746
        dmk(11) = 263
        dmk2(11) = 3
        hhai(11) = 2076
        dmk(12) = 214
        dmk2(12) = 3
        hhai(12) = 2576
        dmk(13) = 326
        dmk2(13) = 3
        ' hhai jumps from 2576 in slot 12 to 12983 in slot 13 inside the same dmk2 = 3 block. This
        ' is another case where hhai follows no order.
        hhai(13) = 12983
        dmk(14) = 423
        dmk2(14) = 3
        hhai(14) = 11403
        dmk(15) = 452
        dmk2(15) = 3
        hhai(15) = 14030
        dmk(16) = 124
        dmk2(16) = 3
        hhai(16) = 3410
        dmk(17) = 625
        dmk2(17) = 3
        hhai(17) = 756
        dmk(18) = 631
        dmk2(18) = 3
        hhai(18) = 29360
        dmk(19) = 632
        dmk2(19) = 3
        hhai(19) = 2636
        dmk(20) = 231
        dmk2(20) = 3
        hhai(20) = 8016
        dmk(21) = 213
        dmk2(21) = 2
        hhai(21) = 7590
        dmk(22) = 364
        dmk2(22) = 2
        hhai(22) = 14530
        dmk(23) = 246
        dmk2(23) = 2
        hhai(23) = 4990
        dmk(24) = 125
        dmk2(24) = 2
        hhai(24) = 7190
        dmk(25) = 463
        dmk2(25) = 2
        ' At 58630, slot 25 holds the largest hhai in any of the three rounds.
        hhai(25) = 58630
        dmk(26) = 514
        dmk2(26) = 2
        hhai(26) = 20285
        dmk(27) = 542
        dmk2(27) = 2
        hhai(27) = 21925
        dmk(28) = 561
        dmk2(28) = 2
        hhai(28) = 5255
        dmk(29) = 563
        dmk2(29) = 2
        hhai(29) = 6420
        dmk(30) = 215
        dmk2(30) = 2
        hhai(30) = 2895
        dmk(31) = 613
        dmk2(31) = 2
        hhai(31) = 7965
        dmk(32) = 623
        dmk2(32) = 2
        hhai(32) = 4365
        dmk(33) = 123
        dmk2(33) = 2
        hhai(33) = 2025
        dmk(34) = 164
        dmk2(34) = 2
        hhai(34) = 14045
        dmk(35) = 234
        dmk2(35) = 2
        hhai(35) = 9315
        dmk(36) = 316
        dmk2(36) = 2
        hhai(36) = 19125
        dmk(37) = 651
        dmk2(37) = 2
        hhai(37) = 7105
        dmk(38) = 652
        dmk2(38) = 2
        hhai(38) = 3400
        dmk(39) = 354
        dmk2(39) = 1
        hhai(39) = 32830
        dmk(40) = 356
        dmk2(40) = 1
        hhai(40) = 6410
        Dim i As Integer
        ' This copy runs after slot 40 is written, so sdmk(40) becomes "356" and not the text left
        ' by an earlier round.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout as r6254. Here the dmk2 values run from 9 down to 2.
    ''' </summary>
    Public Sub r6251()
        ' Only aa slots 1 to 6 are written, matching the other rounds. aa(0) keeps whatever it
        ' held before.
        kazz = 211
        aa(1) = 28
        aa(2) = 24
        aa(3) = 5
        aa(4) = 7
        aa(5) = 14
        aa(6) = 22

        dmk(1) = 216
        ' The dmk2 blocks here are as follows. Slot 1 is 9, and slots 2 to 3 and 4 to 5 are 8 and
        ' 7. Slots 6 to 11 are 6, 12 to 17 are 5 and 18 to 21 are 4. Slots 22 to 29 are 3 (eight
        ' entries) and slots 30 to 40 are 2 (eleven), adding up to 40.
        dmk2(1) = 9
        hhai(1) = 2904

        dmk(2) = 126
        dmk2(2) = 8
        hhai(2) = 1425

        dmk(3) = 625
        dmk2(3) = 8
        hhai(3) = 1793

        dmk(4) = 621
        dmk2(4) = 7
        hhai(4) = 2920

        dmk(5) = 265
        dmk2(5) = 7
        hhai(5) = 1278

        dmk(6) = 125
        dmk2(6) = 6
        hhai(6) = 1980

        dmk(7) = 152
        dmk2(7) = 6
        hhai(7) = 2121

        dmk(8) = 526
        dmk2(8) = 6
        hhai(8) = 5986

        dmk(9) = 612
        dmk2(9) = 6
        hhai(9) = 4546

        dmk(10) = 162
        dmk2(10) = 6
        hhai(10) = 3298

        dmk(11) = 215
        dmk2(11) = 6
        hhai(11) = 2773

        dmk(12) = 326
        dmk2(12) = 5
        ' At 33776, slot 12 holds the largest hhai of this round, yet it opens the dmk2 = 5 block.
        ' This is another sign that position follows dmk2 only.
        hhai(12) = 33776

        dmk(13) = 153
        dmk2(13) = 5
        hhai(13) = 7280

        dmk(14) = 123
        dmk2(14) = 5
        hhai(14) = 4962

        dmk(15) = 235
        dmk2(15) = 5
        hhai(15) = 22986

        dmk(16) = 164
        dmk2(16) = 5
        hhai(16) = 7464

        dmk(17) = 652
        dmk2(17) = 5
        hhai(17) = 1898

        dmk(18) = 261
        dmk2(18) = 4
        hhai(18) = 1837

        dmk(19) = 142
        dmk2(19) = 4
        hhai(19) = 2600

        dmk(20) = 213
        dmk2(20) = 4
        hhai(20) = 3402

        dmk(21) = 214
        dmk2(21) = 4
        hhai(21) = 12960

        dmk(22) = 562
        dmk2(22) = 3
        hhai(22) = 12263

        dmk(23) = 165
        dmk2(23) = 3
        hhai(23) = 5486

        dmk(24) = 613
        dmk2(24) = 3
        hhai(24) = 11783

        dmk(25) = 456
        dmk2(25) = 3
        hhai(25) = 16096

        dmk(26) = 624
        dmk2(26) = 3
        hhai(26) = 7763

        dmk(27) = 156
        dmk2(27) = 3
        hhai(27) = 2746

        dmk(28) = 651
        dmk2(28) = 3
        hhai(28) = 9360

        dmk(29) = 561
        dmk2(29) = 3
        hhai(29) = 5673

        dmk(30) = 512
        dmk2(30) = 2
        hhai(30) = 11755

        dmk(31) = 514
        dmk2(31) = 2
        hhai(31) = 12880

        dmk(32) = 521
        dmk2(32) = 2
        hhai(32) = 5155

        dmk(33) = 524
        dmk2(33) = 2
        hhai(33) = 22850

        dmk(34) = 124
        dmk2(34) = 2
        hhai(34) = 1570

        dmk(35) = 536
        dmk2(35) = 2
        hhai(35) = 16590

        dmk(36) = 263
        dmk2(36) = 2
        hhai(36) = 6585

        dmk(37) = 134
        dmk2(37) = 2
        hhai(37) = 19280

        dmk(38) = 563
        dmk2(38) = 2
        hhai(38) = 4675

        dmk(39) = 236
        dmk2(39) = 2
        hhai(39) = 8270

        dmk(40) = 352
        ' The lowest dmk2 in this round is 2, so unlike r6254 and r6253, no slot here carries 1 or
        ' 0.
        dmk2(40) = 2
        hhai(40) = 14950

        Dim i As Integer
        ' Same copy step as the other rounds, run last so that it sees the values just set. For
        ' example, dmk(40) = 352 becomes sdmk(40) = "352".
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next

    End Sub

End Class
