Partial Public Class Form2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each loader writes every slot from 1 to 40 and aa 1 to 6, so switching series leaves no
    ''' values from the one before. In every list, entry i of dmk, dmk2 and hhai describe the same
    ''' combination, and entries are ordered by dmk2 from highest to lowest.
    ''' </summary>
    Sub r6521()
        ' kazz is not the sum of the listed counts: here the 40 dmk2 values add to 159 against
        ' 237.
        kazz = 237
        ' The six aa values here add to 100 (29+15+6+8+17+25).
        aa(1) = 29
        aa(2) = 15
        aa(3) = 6
        aa(4) = 8
        aa(5) = 17
        aa(6) = 25
        ' Every code uses three different digits from 1 to 6, and their order matters: 615 and 651
        ' are separate entries.
        dmk(1) = 615 : dmk2(1) = 8 : hhai(1) = 4845
        ' Entries 1 and 2 are the only ones with counts above 6. Among entries with equal counts
        ' the codes follow no numeric order, for example 521, 126, 162, 625, 652 all with 6, so
        ' finding a code means scanning all 40 slots.
        dmk(2) = 612 : dmk2(2) = 7 : hhai(2) = 3788
        dmk(3) = 521 : dmk2(3) = 6 : hhai(3) = 2480
        dmk(4) = 126 : dmk2(4) = 6 : hhai(4) = 3415
        dmk(5) = 162 : dmk2(5) = 6 : hhai(5) = 5131
        dmk(6) = 625 : dmk2(6) = 6 : hhai(6) = 1865
        dmk(7) = 652 : dmk2(7) = 6 : hhai(7) = 1970
        dmk(8) = 621 : dmk2(8) = 5 : hhai(8) = 3784
        dmk(9) = 165 : dmk2(9) = 5 : hhai(9) = 2304
        ' hhai does not follow dmk2. Entry 10 (135, count 5) has 7478, which is above the 4845 of
        ' entry 1 (count 8).
        dmk(10) = 135 : dmk2(10) = 5 : hhai(10) = 7478
        dmk(11) = 216 : dmk2(11) = 4 : hhai(11) = 5655
        dmk(12) = 451 : dmk2(12) = 4 : hhai(12) = 15790
        dmk(13) = 146 : dmk2(13) = 4 : hhai(13) = 12657
        dmk(14) = 561 : dmk2(14) = 4 : hhai(14) = 4285
        dmk(15) = 562 : dmk2(15) = 4 : hhai(15) = 4217
        dmk(16) = 153 : dmk2(16) = 4 : hhai(16) = 8047
        dmk(17) = 156 : dmk2(17) = 4 : hhai(17) = 1935
        dmk(18) = 123 : dmk2(18) = 4 : hhai(18) = 2387
        dmk(19) = 623 : dmk2(19) = 4 : hhai(19) = 4880
        dmk(20) = 624 : dmk2(20) = 4 : hhai(20) = 20802
        dmk(21) = 164 : dmk2(21) = 4 : hhai(21) = 5395
        ' Entry 22 (651) carries hhai 3415, the same as entry 4 (126), so an hhai value alone
        ' cannot pick out one entry.
        dmk(22) = 651 : dmk2(22) = 4 : hhai(22) = 3415
        dmk(23) = 125 : dmk2(23) = 4 : hhai(23) = 3742
        dmk(24) = 536 : dmk2(24) = 3 : hhai(24) = 10026
        dmk(25) = 145 : dmk2(25) = 3 : hhai(25) = 18906
        dmk(26) = 154 : dmk2(26) = 3 : hhai(26) = 5310
        dmk(27) = 564 : dmk2(27) = 3 : hhai(27) = 2440
        dmk(28) = 215 : dmk2(28) = 3 : hhai(28) = 1743
        dmk(29) = 132 : dmk2(29) = 3 : hhai(29) = 4013
        dmk(30) = 251 : dmk2(30) = 3 : hhai(30) = 3143
        dmk(31) = 256 : dmk2(31) = 3 : hhai(31) = 2340
        dmk(32) = 152 : dmk2(32) = 3 : hhai(32) = 2953
        dmk(33) = 452 : dmk2(33) = 3 : hhai(33) = 16003
        dmk(34) = 645 : dmk2(34) = 3 : hhai(34) = 15470
        dmk(35) = 163 : dmk2(35) = 3 : hhai(35) = 6810
        dmk(36) = 523 : dmk2(36) = 3 : hhai(36) = 10870
        ' The last four entries drop to count 2, the lowest in this series, so no entry here has a
        ' zero count.
        dmk(37) = 514 : dmk2(37) = 2 : hhai(37) = 26100
        dmk(38) = 516 : dmk2(38) = 2 : hhai(38) = 2555
        dmk(39) = 231 : dmk2(39) = 2 : hhai(39) = 11265
        ' Slot 40 is the last slot written. The loaders start at index 1 for dmk, dmk2, hhai, sdmk
        ' and aa and never set index 0, so the arrays must hold at least index 40 and aa at least
        ' index 6.
        dmk(40) = 235 : dmk2(40) = 2 : hhai(40) = 3460
        ' This must run after dmk is filled, or sdmk keeps the previous series' codes.
        For i = 1 To 40 : sdmk(i) = dmk(i).ToString : Next
    End Sub
    ''' <summary>
    ''' In this series the 40 counts add up exactly to kazz: 9+10+30+0 = 49.
    ''' </summary>
    Sub r6523()
        ' Of the three loaders, this is the only one where kazz equals the sum of its 40 counts.
        kazz = 49
        ' These aa values add to 99, not 100.
        aa(1) = 27
        aa(2) = 20
        aa(3) = 10
        aa(4) = 4
        aa(5) = 18
        aa(6) = 20
        ' The first three entries tie at count 3, the highest in this series, far below the 8 that
        ' opens r6521.
        dmk(1) = 124 : dmk2(1) = 3 : hhai(1) = 8163
        dmk(2) = 236 : dmk2(2) = 3 : hhai(2) = 2346
        dmk(3) = 351 : dmk2(3) = 3 : hhai(3) = 15380
        dmk(4) = 123 : dmk2(4) = 2 : hhai(4) = 1655
        dmk(5) = 264 : dmk2(5) = 2 : hhai(5) = 4045
        dmk(6) = 162 : dmk2(6) = 2 : hhai(6) = 3830
        dmk(7) = 516 : dmk2(7) = 2 : hhai(7) = 5265
        dmk(8) = 652 : dmk2(8) = 2 : hhai(8) = 1435
        ' Entries 9 through 38 all have count 1. These thirty entries make up 30 of the 49 total.
        dmk(9) = 165 : dmk2(9) = 1 : hhai(9) = 5370
        dmk(10) = 215 : dmk2(10) = 1 : hhai(10) = 3740
        dmk(11) = 145 : dmk2(11) = 1 : hhai(11) = 2530
        dmk(12) = 253 : dmk2(12) = 1 : hhai(12) = 1780
        dmk(13) = 261 : dmk2(13) = 1 : hhai(13) = 2680
        dmk(14) = 263 : dmk2(14) = 1 : hhai(14) = 13350
        dmk(15) = 152 : dmk2(15) = 1 : hhai(15) = 1730
        dmk(16) = 265 : dmk2(16) = 1 : hhai(16) = 2060
        dmk(17) = 315 : dmk2(17) = 1 : hhai(17) = 11030
        dmk(18) = 154 : dmk2(18) = 1 : hhai(18) = 6950
        dmk(19) = 356 : dmk2(19) = 1 : hhai(19) = 5020
        ' Entry 20 (425) has the largest hhai here, 39890, while entry 22 (142) has the smallest,
        ' 1250, even though both have count 1.
        dmk(20) = 425 : dmk2(20) = 1 : hhai(20) = 39890
        dmk(21) = 451 : dmk2(21) = 1 : hhai(21) = 33220
        dmk(22) = 142 : dmk2(22) = 1 : hhai(22) = 1250
        dmk(23) = 523 : dmk2(23) = 1 : hhai(23) = 2910
        dmk(24) = 536 : dmk2(24) = 1 : hhai(24) = 8650
        dmk(25) = 542 : dmk2(25) = 1 : hhai(25) = 25590
        dmk(26) = 546 : dmk2(26) = 1 : hhai(26) = 11290
        dmk(27) = 561 : dmk2(27) = 1 : hhai(27) = 3390
        dmk(28) = 562 : dmk2(28) = 1 : hhai(28) = 1530
        dmk(29) = 563 : dmk2(29) = 1 : hhai(29) = 2890
        dmk(30) = 612 : dmk2(30) = 1 : hhai(30) = 6560
        dmk(31) = 613 : dmk2(31) = 1 : hhai(31) = 29090
        dmk(32) = 621 : dmk2(32) = 1 : hhai(32) = 20220
        dmk(33) = 625 : dmk2(33) = 1 : hhai(33) = 2110
        dmk(34) = 643 : dmk2(34) = 1 : hhai(34) = 3900
        dmk(35) = 645 : dmk2(35) = 1 : hhai(35) = 4990
        dmk(36) = 163 : dmk2(36) = 1 : hhai(36) = 3360
        dmk(37) = 653 : dmk2(37) = 1 : hhai(37) = 1380
        dmk(38) = 654 : dmk2(38) = 1 : hhai(38) = 2150
        ' Counts of zero occur only here, so any ratio divided by dmk2 must allow for zero.
        dmk(39) = 134 : dmk2(39) = 0 : hhai(39) = 5555
        ' Both zero-count entries carry the same hhai, 5555, so they cannot be told apart by hhai.
        dmk(40) = 156 : dmk2(40) = 0 : hhai(40) = 5555
        ' sdmk receives the codes as text, so dmk 134 becomes "134". Every code here has three
        ' digits, so every string is three characters long.
        For i = 1 To 40 : sdmk(i) = dmk(i).ToString : Next
    End Sub
    ''' <summary>
    ''' Fills the same slots as the other two loaders. Its counts run 6, 5, 4, then six 3s, fifteen
    ''' 2s and sixteen 1s, so no entry has a zero count. Entries 2 and 3 hold the only 5 and the
    ''' only 4.
    ''' </summary>
    Sub r6524()
        ' The 40 counts add to 79 against kazz of 104.
        kazz = 104
        ' The six aa values in this series add to 100 (20+18+8+11+15+28), as in r6521; in r6523
        ' they add to 99.
        aa(1) = 20
        aa(2) = 18
        aa(3) = 8
        aa(4) = 11
        aa(5) = 15
        aa(6) = 28
        ' The counts open at 6 here, against 8 in r6521 and 3 in r6523, so the highest count in
        ' each list depends on the series loaded.
        dmk(1) = 625 : dmk2(1) = 6 : hhai(1) = 2778
        dmk(2) = 642 : dmk2(2) = 5 : hhai(2) = 8498
        dmk(3) = 651 : dmk2(3) = 4 : hhai(3) = 5110
        dmk(4) = 512 : dmk2(4) = 3 : hhai(4) = 16426
        dmk(5) = 524 : dmk2(5) = 3 : hhai(5) = 10316
        dmk(6) = 614 : dmk2(6) = 3 : hhai(6) = 11750
        dmk(7) = 143 : dmk2(7) = 3 : hhai(7) = 11480
        dmk(8) = 216 : dmk2(8) = 3 : hhai(8) = 10956
        dmk(9) = 253 : dmk2(9) = 3 : hhai(9) = 13290
        dmk(10) = 124 : dmk2(10) = 2 : hhai(10) = 5765
        dmk(11) = 265 : dmk2(11) = 2 : hhai(11) = 3315
        dmk(12) = 315 : dmk2(12) = 2 : hhai(12) = 10970
        dmk(13) = 453 : dmk2(13) = 2 : hhai(13) = 19540
        dmk(14) = 456 : dmk2(14) = 2 : hhai(14) = 10205
        dmk(15) = 153 : dmk2(15) = 2 : hhai(15) = 5860
        dmk(16) = 154 : dmk2(16) = 2 : hhai(16) = 5715
        dmk(17) = 563 : dmk2(17) = 2 : hhai(17) = 4655
        dmk(18) = 612 : dmk2(18) = 2 : hhai(18) = 6465
        dmk(19) = 162 : dmk2(19) = 2 : hhai(19) = 4330
        dmk(20) = 624 : dmk2(20) = 2 : hhai(20) = 1455
        dmk(21) = 126 : dmk2(21) = 2 : hhai(21) = 5190
        ' Entry 22 (236) has hhai 32425 with count 2, larger than any entry with a higher count in
        ' this series.
        dmk(22) = 236 : dmk2(22) = 2 : hhai(22) = 32425
        dmk(23) = 241 : dmk2(23) = 2 : hhai(23) = 2225
        dmk(24) = 652 : dmk2(24) = 2 : hhai(24) = 1780
        ' From here to slot 40 every count is 1, which accounts for 16 of the 79 total.
        dmk(25) = 264 : dmk2(25) = 1 : hhai(25) = 1830
        dmk(26) = 136 : dmk2(26) = 1 : hhai(26) = 2250
        dmk(27) = 156 : dmk2(27) = 1 : hhai(27) = 6150
        dmk(28) = 324 : dmk2(28) = 1 : hhai(28) = 17510
        dmk(29) = 325 : dmk2(29) = 1 : hhai(29) = 7820
        dmk(30) = 326 : dmk2(30) = 1 : hhai(30) = 3190
        dmk(31) = 342 : dmk2(31) = 1 : hhai(31) = 39260
        dmk(32) = 346 : dmk2(32) = 1 : hhai(32) = 4590
        dmk(33) = 354 : dmk2(33) = 1 : hhai(33) = 32080
        dmk(34) = 413 : dmk2(34) = 1 : hhai(34) = 10210
        dmk(35) = 421 : dmk2(35) = 1 : hhai(35) = 29600
        dmk(36) = 425 : dmk2(36) = 1 : hhai(36) = 23550
        dmk(37) = 436 : dmk2(37) = 1 : hhai(37) = 9110
        dmk(38) = 452 : dmk2(38) = 1 : hhai(38) = 1740
        dmk(39) = 142 : dmk2(39) = 1 : hhai(39) = 2250
        dmk(40) = 164 : dmk2(40) = 1 : hhai(40) = 7590
        ' This conversion must come after every dmk assignment above, or the final entries of sdmk
        ' would still hold codes from the series loaded before.
        For i = 1 To 40 : sdmk(i) = dmk(i).ToString : Next
    End Sub
End Class
