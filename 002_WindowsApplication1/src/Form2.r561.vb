Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one period. Every slot from 1 to 40 and every aa entry is overwritten, so switching
    ''' periods needs no clearing first.
    ''' </summary>
    Sub r5612()
        ' kazz is not the sum of dmk2 here: 156 against 8+18+30+4+33+34+1 = 128. It cannot be
        ' derived from the list.
        kazz = 156
        ' The six aa entries total 36+9+4+5+26+19 = 99 here, 38+8+9+3+29+13 = 100 in r5613 and
        ' 44+7+7+6+22+13 = 99 in r5614, so the totals are close but not fixed across periods.
        aa(1) = 36 'khoa 1 123
        aa(2) = 9
        aa(3) = 4
        aa(4) = 5
        aa(5) = 26
        aa(6) = 19
        ' Entries run in non-increasing order of dmk2, from 8 down to 1 in this period. The same
        ' holds in the other two periods.
        dmk(1) = 126 : dmk2(1) = 8 : hhai(1) = 3098
        ' In all three periods each dmk value is a three-digit number of distinct digits from 1 to
        ' 6, and no value repeats within a period. The same values come back in other periods at
        ' other slots: 516 is slot 4 here, slot 1 in r5613 and slot 8 in r5614.
        dmk(2) = 143 : dmk2(2) = 6 : hhai(2) = 4658
        dmk(3) = 162 : dmk2(3) = 6 : hhai(3) = 2030
        dmk(4) = 516 : dmk2(4) = 6 : hhai(4) = 2028
        dmk(5) = 152 : dmk2(5) = 5 : hhai(5) = 1856
        dmk(6) = 514 : dmk2(6) = 5 : hhai(6) = 6552
        dmk(7) = 156 : dmk2(7) = 5 : hhai(7) = 1206
        dmk(8) = 521 : dmk2(8) = 5 : hhai(8) = 5468
        dmk(9) = 615 : dmk2(9) = 5 : hhai(9) = 2716
        dmk(10) = 651 : dmk2(10) = 5 : hhai(10) = 4208
        dmk(11) = 561 : dmk2(11) = 4 : hhai(11) = 1660
        dmk(12) = 513 : dmk2(12) = 3 : hhai(12) = 8086
        dmk(13) = 125 : dmk2(13) = 3 : hhai(13) = 1590
        dmk(14) = 135 : dmk2(14) = 3 : hhai(14) = 1413
        dmk(15) = 154 : dmk2(15) = 3 : hhai(15) = 2596
        dmk(16) = 136 : dmk2(16) = 3 : hhai(16) = 6960
        dmk(17) = 562 : dmk2(17) = 3 : hhai(17) = 3673
        dmk(18) = 612 : dmk2(18) = 3 : hhai(18) = 6956
        dmk(19) = 613 : dmk2(19) = 3 : hhai(19) = 16973
        dmk(20) = 614 : dmk2(20) = 3 : hhai(20) = 14466
        dmk(21) = 142 : dmk2(21) = 3 : hhai(21) = 10630
        dmk(22) = 251 : dmk2(22) = 3 : hhai(22) = 6953
        dmk(23) = 124 : dmk2(23) = 2 : hhai(23) = 1525
        dmk(24) = 146 : dmk2(24) = 2 : hhai(24) = 2555
        dmk(25) = 214 : dmk2(25) = 2 : hhai(25) = 9525
        dmk(26) = 524 : dmk2(26) = 2 : hhai(26) = 3930
        dmk(27) = 526 : dmk2(27) = 2 : hhai(27) = 15375
        dmk(28) = 534 : dmk2(28) = 2 : hhai(28) = 15555
        dmk(29) = 132 : dmk2(29) = 2 : hhai(29) = 1010
        dmk(30) = 261 : dmk2(30) = 2 : hhai(30) = 8495
        dmk(31) = 564 : dmk2(31) = 2 : hhai(31) = 7535
        ' 33510 is above the Short range of 32767, and r5614 writes 103930, so the element type of
        ' hhai must hold six-digit values for these constant assignments to compile.
        dmk(32) = 361 : dmk2(32) = 2 : hhai(32) = 33510
        dmk(33) = 412 : dmk2(33) = 2 : hhai(33) = 3855
        dmk(34) = 452 : dmk2(34) = 2 : hhai(34) = 11570
        dmk(35) = 512 : dmk2(35) = 2 : hhai(35) = 1370
        dmk(36) = 623 : dmk2(36) = 2 : hhai(36) = 6765
        dmk(37) = 625 : dmk2(37) = 2 : hhai(37) = 24255
        dmk(38) = 645 : dmk2(38) = 2 : hhai(38) = 3050
        dmk(39) = 123 : dmk2(39) = 2 : hhai(39) = 3075
        ' This is the only count of 1 in this period, yet its hhai of 47550 is the largest here,
        ' so hhai does not follow the order of dmk2.
        dmk(40) = 245 : dmk2(40) = 1 : hhai(40) = 47550

        ' The bound 40 must match the number of filled slots. Afterwards sdmk holds the same text
        ' as dmk for slots 1 to 40.
        For u = 1 To 40
            ' Only slots 1 to 40 and aa 1 to 6 are written. Slot 0 of each array, and any slot
            ' past those bounds, keeps whatever an earlier call left there.
            sdmk(u) = dmk(u).ToString()
        Next
    End Sub
    ''' <summary>
    ''' Loads the second period into the same shared fields that r5612 and r5614 write, so whichever
    ''' of the three ran last decides what the form holds.
    ''' </summary>
    Sub r5613()
        ' Here too kazz is not the sum of dmk2, 92 against 8 + 2×5 + 2×4 + 4×3 + 9×2 + 22×1 = 78.
        kazz = 92
        aa(1) = 38 'khoa 1 125
        aa(2) = 8
        aa(3) = 9
        aa(4) = 3
        aa(5) = 29
        aa(6) = 13
        ' Slot 1 again has the top count of 8, as in r5612, but under another dmk value, 516
        ' instead of 126. The top slot's dmk changes from period to period.
        dmk(1) = 516 : dmk2(1) = 8 : hhai(1) = 1421
        dmk(2) = 156 : dmk2(2) = 5 : hhai(2) = 2626
        dmk(3) = 135 : dmk2(3) = 5 : hhai(3) = 1728
        dmk(4) = 134 : dmk2(4) = 4 : hhai(4) = 8240
        dmk(5) = 561 : dmk2(5) = 4 : hhai(5) = 1667
        dmk(6) = 513 : dmk2(6) = 3 : hhai(6) = 2646
        dmk(7) = 126 : dmk2(7) = 3 : hhai(7) = 3516
        dmk(8) = 216 : dmk2(8) = 3 : hhai(8) = 5516
        dmk(9) = 635 : dmk2(9) = 3 : hhai(9) = 42576
        dmk(10) = 315 : dmk2(10) = 2 : hhai(10) = 4740
        dmk(11) = 326 : dmk2(11) = 2 : hhai(11) = 14100
        dmk(12) = 152 : dmk2(12) = 2 : hhai(12) = 11545
        dmk(13) = 514 : dmk2(13) = 2 : hhai(13) = 6630
        dmk(14) = 125 : dmk2(14) = 2 : hhai(14) = 4340
        dmk(15) = 532 : dmk2(15) = 2 : hhai(15) = 9130
        dmk(16) = 162 : dmk2(16) = 2 : hhai(16) = 1685
        dmk(17) = 562 : dmk2(17) = 2 : hhai(17) = 3750
        dmk(18) = 123 : dmk2(18) = 2 : hhai(18) = 2435
        ' From here to slot 40 every count is 1, so 22 slots tie. Within a tie the dmk values are
        ' not in numeric order (213, 124, 253, ...), so nothing can rely on dmk being sorted
        ' inside one count.
        dmk(19) = 213 : dmk2(19) = 1 : hhai(19) = 4050
        dmk(20) = 124 : dmk2(20) = 1 : hhai(20) = 5990
        dmk(21) = 253 : dmk2(21) = 1 : hhai(21) = 13180
        dmk(22) = 256 : dmk2(22) = 1 : hhai(22) = 7950
        dmk(23) = 261 : dmk2(23) = 1 : hhai(23) = 4190
        dmk(24) = 145 : dmk2(24) = 1 : hhai(24) = 3460
        dmk(25) = 324 : dmk2(25) = 1 : hhai(25) = 11020
        dmk(26) = 325 : dmk2(26) = 1 : hhai(26) = 7010
        dmk(27) = 132 : dmk2(27) = 1 : hhai(27) = 3100
        dmk(28) = 361 : dmk2(28) = 1 : hhai(28) = 16870
        dmk(29) = 362 : dmk2(29) = 1 : hhai(29) = 42630
        ' 90910 is the largest hhai in this period, and it sits on a count of 1.
        dmk(30) = 431 : dmk2(30) = 1 : hhai(30) = 90910
        dmk(31) = 451 : dmk2(31) = 1 : hhai(31) = 3910
        dmk(32) = 465 : dmk2(32) = 1 : hhai(32) = 17060
        dmk(33) = 512 : dmk2(33) = 1 : hhai(33) = 1510
        dmk(34) = 153 : dmk2(34) = 1 : hhai(34) = 1150
        dmk(35) = 154 : dmk2(35) = 1 : hhai(35) = 6080
        dmk(36) = 136 : dmk2(36) = 1 : hhai(36) = 1930
        dmk(37) = 526 : dmk2(37) = 1 : hhai(37) = 2830
        dmk(38) = 142 : dmk2(38) = 1 : hhai(38) = 1780
        dmk(39) = 536 : dmk2(39) = 1 : hhai(39) = 4260
        dmk(40) = 541 : dmk2(40) = 1 : hhai(40) = 3690

        ' The loop must come after the last dmk assignment. If it ran earlier, sdmk would keep
        ' text from the previously loaded period for the slots not yet written.
        For u = 1 To 40
            sdmk(u) = dmk(u).ToString()
        Next
    End Sub
    ''' <summary>
    ''' Loads the third period into the same fields. Its top count is only 5, and it is the one
    ''' period that contains counts of zero.
    ''' </summary>
    Sub r5614()
        ' In this period kazz does equal the sum of dmk2: 5+3+3 + 10×2 + 23×1 + 4×0 = 54.
        kazz = 54
        aa(1) = 44 'khoa 1 126
        aa(2) = 7
        aa(3) = 7
        aa(4) = 6
        aa(5) = 22
        aa(6) = 13
        ' 154 opens this period but was slot 15 with count 3 in r5612 and slot 35 with count 1 in
        ' r5613.
        dmk(1) = 154 : dmk2(1) = 5 : hhai(1) = 2414
        dmk(2) = 125 : dmk2(2) = 3 : hhai(2) = 3640
        dmk(3) = 156 : dmk2(3) = 3 : hhai(3) = 2650
        dmk(4) = 143 : dmk2(4) = 2 : hhai(4) = 4965
        dmk(5) = 132 : dmk2(5) = 2 : hhai(5) = 3130
        dmk(6) = 142 : dmk2(6) = 2 : hhai(6) = 2590
        dmk(7) = 513 : dmk2(7) = 2 : hhai(7) = 9355
        dmk(8) = 516 : dmk2(8) = 2 : hhai(8) = 1045
        dmk(9) = 542 : dmk2(9) = 2 : hhai(9) = 5620
        dmk(10) = 546 : dmk2(10) = 2 : hhai(10) = 9125
        dmk(11) = 561 : dmk2(11) = 2 : hhai(11) = 2035
        dmk(12) = 635 : dmk2(12) = 2 : hhai(12) = 50255
        dmk(13) = 653 : dmk2(13) = 2 : hhai(13) = 44130
        dmk(14) = 241 : dmk2(14) = 1 : hhai(14) = 9100
        dmk(15) = 243 : dmk2(15) = 1 : hhai(15) = 7270
        ' 103930 is the largest hhai in any of the three periods.
        dmk(16) = 246 : dmk2(16) = 1 : hhai(16) = 103930
        dmk(17) = 256 : dmk2(17) = 1 : hhai(17) = 3280
        dmk(18) = 312 : dmk2(18) = 1 : hhai(18) = 6060
        dmk(19) = 345 : dmk2(19) = 1 : hhai(19) = 31830
        dmk(20) = 354 : dmk2(20) = 1 : hhai(20) = 1260
        dmk(21) = 364 : dmk2(21) = 1 : hhai(21) = 14790
        dmk(22) = 456 : dmk2(22) = 1 : hhai(22) = 2780
        dmk(23) = 462 : dmk2(23) = 1 : hhai(23) = 10100
        dmk(24) = 463 : dmk2(24) = 1 : hhai(24) = 9620
        dmk(25) = 512 : dmk2(25) = 1 : hhai(25) = 3450
        dmk(26) = 135 : dmk2(26) = 1 : hhai(26) = 1920
        dmk(27) = 152 : dmk2(27) = 1 : hhai(27) = 3300
        dmk(28) = 541 : dmk2(28) = 1 : hhai(28) = 13210
        dmk(29) = 153 : dmk2(29) = 1 : hhai(29) = 1940
        dmk(30) = 136 : dmk2(30) = 1 : hhai(30) = 4140
        dmk(31) = 126 : dmk2(31) = 1 : hhai(31) = 2150
        dmk(32) = 615 : dmk2(32) = 1 : hhai(32) = 8770
        dmk(33) = 634 : dmk2(33) = 1 : hhai(33) = 22600
        dmk(34) = 162 : dmk2(34) = 1 : hhai(34) = 24020
        dmk(35) = 652 : dmk2(35) = 1 : hhai(35) = 28010
        dmk(36) = 163 : dmk2(36) = 1 : hhai(36) = 5930
        ' Slots 37 to 40 have a zero count and share the value 5555. Anything reading this period
        ' must accept zero counts and repeated values.
        dmk(37) = 261 : dmk2(37) = 0 : hhai(37) = 5555
        dmk(38) = 263 : dmk2(38) = 0 : hhai(38) = 5555
        dmk(39) = 264 : dmk2(39) = 0 : hhai(39) = 5555
        dmk(40) = 265 : dmk2(40) = 0 : hhai(40) = 5555

        ' As in the other periods, this loop reads dmk only after all 40 assignments above it have
        ' run.
        For u = 1 To 40
            sdmk(u) = dmk(u).ToString()
        Next
    End Sub
End Class
