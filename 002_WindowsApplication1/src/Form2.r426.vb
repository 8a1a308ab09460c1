Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each loader overwrites kazz, aa(1..6) and indices 1 to 40 of the four parallel arrays.
    ''' Nothing past index 40 is cleared, so values from an earlier load stay there. Whichever
    ''' loader ran last decides what the form holds.
    ''' </summary>
    Sub r4261()
        ' The forty counts below add to 207, which is less than this total of 291. They are not a
        ' complete breakdown of it.
        kazz = 291

        ' These six values add to 101, not to kazz.
        aa(1) = 24
        ' aa(2) at 28 is the largest of the six here. It is also the largest in r4265, and in
        ' r4263 it ties with aa(4).
        aa(2) = 28
        aa(3) = 10
        aa(4) = 26
        aa(5) = 5
        aa(6) = 8

        ' Entries run in non-increasing order of dmk2, from 12 down to 3. Every combination uses
        ' three different digits from 1 to 6. CType turns the integer into its decimal text, so
        ' 214 becomes "214".
        dmk(1) = CType(214, String)
        ' dmk2 is stored as text, like dmk, while hhai stays an integer. Code that sorts or adds
        ' dmk2 must convert it back to a number, because as text "12" orders before "3" and the
        ' descending order here would be lost.
        dmk2(1) = CType(12, String)
        ' hhai(1) belongs with dmk(1) and dmk2(1) only through the shared index 1. No field links
        ' the three, so an entry moved in one array must be moved in all three.
        hhai(1) = 2312
        ' Entries 2 and 3 tie at a count of 10. Ties are not ordered by hhai: here 3272 comes
        ' before 3777, but the three entries with count 7 run 3638, 4967, 2388.
        dmk(2) = CType(142, String)
        dmk2(2) = CType(10, String)
        hhai(2) = 3272
        dmk(3) = CType(241, String)
        dmk2(3) = CType(10, String)
        hhai(3) = 3777
        dmk(4) = CType(124, String)
        dmk2(4) = CType(9, String)
        hhai(4) = 1470
        dmk(5) = CType(412, String)
        dmk2(5) = CType(9, String)
        hhai(5) = 2048
        dmk(6) = CType(246, String)
        dmk2(6) = CType(8, String)
        hhai(6) = 3696
        dmk(7) = CType(143, String)
        dmk2(7) = CType(7, String)
        hhai(7) = 3638
        dmk(8) = CType(423, String)
        dmk2(8) = CType(7, String)
        hhai(8) = 4967
        ' This is the last entry with count 7. The counts so far run 12, 10, 10, 9, 9, 8, 7, 7, 7,
        ' so entries 1 to 9 hold 79 of the 207.
        dmk(9) = CType(426, String)
        dmk2(9) = CType(7, String)
        hhai(9) = 2388
        dmk(10) = CType(213, String)
        dmk2(10) = CType(6, String)
        hhai(10) = 4136
        dmk(11) = CType(245, String)
        dmk2(11) = CType(6, String)
        hhai(11) = 3045
        dmk(12) = CType(243, String)
        dmk2(12) = CType(5, String)
        hhai(12) = 5412
        dmk(13) = CType(146, String)
        dmk2(13) = CType(5, String)
        hhai(13) = 3734
        ' Entries 12 to 22 all have count 5. That is eleven entries, worth 55 of the 207.
        dmk(14) = CType(153, String)
        dmk2(14) = CType(5, String)
        hhai(14) = 8106
        dmk(15) = CType(251, String)
        dmk2(15) = CType(5, String)
        hhai(15) = 14256
        dmk(16) = CType(315, String)
        dmk2(16) = CType(5, String)
        ' 38518 is the largest hhai in this loader, yet it sits in the middle of the count-5
        ' group. A larger hhai does not place an entry earlier.
        hhai(16) = 38518
        dmk(17) = CType(216, String)
        dmk2(17) = CType(5, String)
        hhai(17) = 4960
        dmk(18) = CType(415, String)
        dmk2(18) = CType(5, String)
        hhai(18) = 10464
        dmk(19) = CType(421, String)
        dmk2(19) = CType(5, String)
        hhai(19) = 2516
        dmk(20) = CType(234, String)
        dmk2(20) = CType(5, String)
        hhai(20) = 7598
        dmk(21) = CType(162, String)
        dmk2(21) = CType(5, String)
        hhai(21) = 16936
        dmk(22) = CType(461, String)
        dmk2(22) = CType(5, String)
        hhai(22) = 4102
        ' Count 4 runs from entry 23 to entry 29, seven entries worth 28.
        dmk(23) = CType(416, String)
        dmk2(23) = CType(4, String)
        hhai(23) = 7042
        dmk(24) = CType(165, String)
        dmk2(24) = CType(4, String)
        hhai(24) = 6512
        dmk(25) = CType(215, String)
        dmk2(25) = CType(4, String)
        hhai(25) = 7820
        dmk(26) = CType(425, String)
        dmk2(26) = CType(4, String)
        hhai(26) = 6630
        dmk(27) = CType(413, String)
        dmk2(27) = CType(4, String)
        hhai(27) = 14390
        dmk(28) = CType(164, String)
        dmk2(28) = CType(4, String)
        hhai(28) = 4892
        dmk(29) = CType(465, String)
        dmk2(29) = CType(4, String)
        hhai(29) = 4375
        ' Entries 30 to 40 all have count 3, the lowest here. These eleven entries add 33 and
        ' bring the running total to 207.
        dmk(30) = CType(145, String)
        dmk2(30) = CType(3, String)
        hhai(30) = 4620
        dmk(31) = CType(253, String)
        dmk2(31) = CType(3, String)
        hhai(31) = 25343
        dmk(32) = CType(254, String)
        dmk2(32) = CType(3, String)
        hhai(32) = 14723
        dmk(33) = CType(264, String)
        dmk2(33) = CType(3, String)
        hhai(33) = 1293
        dmk(34) = CType(314, String)
        dmk2(34) = CType(3, String)
        hhai(34) = 7710
        dmk(35) = CType(236, String)
        dmk2(35) = CType(3, String)
        hhai(35) = 13983
        dmk(36) = CType(325, String)
        dmk2(36) = CType(3, String)
        hhai(36) = 24260
        dmk(37) = CType(431, String)
        dmk2(37) = CType(3, String)
        hhai(37) = 10073
        dmk(38) = CType(453, String)
        dmk2(38) = CType(3, String)
        hhai(38) = 5523
        dmk(39) = CType(456, String)
        dmk2(39) = CType(3, String)
        hhai(39) = 8210
        dmk(40) = CType(342, String)
        dmk2(40) = CType(3, String)
        hhai(40) = 7320
        ' This runs after all forty dmk entries are set. Moving it earlier would copy stale or
        ' Nothing values, and ToString on a Nothing element throws.
        For A = 1 To 40
            ' Each dmk entry was filled from a decimal-text conversion, so sdmk receives the same
            ' text, for example "214" at index 1.
            sdmk(A) = dmk(A).ToString
        Next
    End Sub

    ''' <summary>
    ''' This has the same layout and ordering as r4261, with different figures.
    ''' </summary>
    Sub r4263()
        ' The forty counts add to 96 (8 + 6 + 5×4 + 9×3 + 11×2 + 13×1), which is less than 125.
        kazz = 125

        ' These six values add to 99.
        aa(1) = 18
        ' With aa(2) and aa(4) both at 28, any search for the single largest aa value meets a tie
        ' in this loader.
        aa(2) = 28
        aa(3) = 6
        aa(4) = 28
        aa(5) = 10
        aa(6) = 9

        ' Counts fall from 8 to 1 in non-increasing order, and hhai pairs with each entry by
        ' index.
        dmk(1) = CType(243, String)
        ' Counts here top out at 8 rather than 12. With kazz at 125, the forty counts leave 29
        ' uncounted (125 − 96).
        dmk2(1) = CType(8, String)
        hhai(1) = 4587
        dmk(2) = CType(423, String)
        dmk2(2) = CType(6, String)
        hhai(2) = 1631
        dmk(3) = CType(241, String)
        dmk2(3) = CType(4, String)
        hhai(3) = 3195
        dmk(4) = CType(124, String)
        dmk2(4) = CType(4, String)
        hhai(4) = 4257
        dmk(5) = CType(421, String)
        dmk2(5) = CType(4, String)
        hhai(5) = 1867
        ' 11212 sits in the count-4 group alongside 3195, 4257, 1867 and 3015, so ties are not
        ' ordered by hhai here either.
        dmk(6) = CType(136, String)
        dmk2(6) = CType(4, String)
        hhai(6) = 11212
        dmk(7) = CType(432, String)
        dmk2(7) = CType(4, String)
        hhai(7) = 3015
        dmk(8) = CType(126, String)
        dmk2(8) = CType(3, String)
        hhai(8) = 6663
        dmk(9) = CType(246, String)
        dmk2(9) = CType(3, String)
        hhai(9) = 2593
        dmk(10) = CType(263, String)
        dmk2(10) = CType(3, String)
        hhai(10) = 4950
        dmk(11) = CType(412, String)
        dmk2(11) = CType(3, String)
        hhai(11) = 3306
        dmk(12) = CType(413, String)
        dmk2(12) = CType(3, String)
        hhai(12) = 3376
        dmk(13) = CType(216, String)
        dmk2(13) = CType(3, String)
        hhai(13) = 9883
        dmk(14) = CType(236, String)
        dmk2(14) = CType(3, String)
        hhai(14) = 6776
        dmk(15) = CType(425, String)
        dmk2(15) = CType(3, String)
        hhai(15) = 4870
        dmk(16) = CType(132, String)
        dmk2(16) = CType(3, String)
        hhai(16) = 4466
        ' Count 2 starts here and runs through entry 27, eleven entries worth 22.
        dmk(17) = CType(314, String)
        dmk2(17) = CType(2, String)
        hhai(17) = 14360
        dmk(18) = CType(316, String)
        dmk2(18) = CType(2, String)
        hhai(18) = 21150
        dmk(19) = CType(234, String)
        dmk2(19) = CType(2, String)
        hhai(19) = 9115
        dmk(20) = CType(142, String)
        dmk2(20) = CType(2, String)
        hhai(20) = 2130
        dmk(21) = CType(162, String)
        dmk2(21) = CType(2, String)
        hhai(21) = 7645
        dmk(22) = CType(163, String)
        dmk2(22) = CType(2, String)
        hhai(22) = 9785
        dmk(23) = CType(214, String)
        dmk2(23) = CType(2, String)
        hhai(23) = 5210
        dmk(24) = CType(125, String)
        dmk2(24) = CType(2, String)
        hhai(24) = 7115
        dmk(25) = CType(436, String)
        dmk2(25) = CType(2, String)
        hhai(25) = 6350
        dmk(26) = CType(465, String)
        dmk2(26) = CType(2, String)
        hhai(26) = 9215
        dmk(27) = CType(643, String)
        dmk2(27) = CType(2, String)
        hhai(27) = 11225
        dmk(28) = CType(342, String)
        ' Entries 28 to 40 each have count 1. These thirteen entries close the total at 96.
        dmk2(28) = CType(1, String)
        hhai(28) = 12610
        dmk(29) = CType(346, String)
        dmk2(29) = CType(1, String)
        hhai(29) = 9870
        dmk(30) = CType(123, String)
        dmk2(30) = CType(1, String)
        hhai(30) = 2060
        dmk(31) = CType(253, String)
        dmk2(31) = CType(1, String)
        hhai(31) = 25720
        dmk(32) = CType(256, String)
        dmk2(32) = CType(1, String)
        hhai(32) = 18980
        dmk(33) = CType(261, String)
        dmk2(33) = CType(1, String)
        hhai(33) = 20410
        dmk(34) = CType(231, String)
        dmk2(34) = CType(1, String)
        hhai(34) = 6060
        dmk(35) = CType(431, String)
        dmk2(35) = CType(1, String)
        hhai(35) = 4830
        dmk(36) = CType(264, String)
        dmk2(36) = CType(1, String)
        hhai(36) = 29550
        dmk(37) = CType(435, String)
        dmk2(37) = CType(1, String)
        hhai(37) = 9360
        dmk(38) = CType(215, String)
        dmk2(38) = CType(1, String)
        hhai(38) = 13960
        dmk(39) = CType(452, String)
        dmk2(39) = CType(1, String)
        hhai(39) = 1210
        dmk(40) = CType(453, String)
        dmk2(40) = CType(1, String)
        hhai(40) = 17510
        ' The bound is fixed at 40 rather than taken from the arrays, so this loop and the forty
        ' assignments above must change together.
        For A = 1 To 40
            sdmk(A) = dmk(A).ToString
        Next
    End Sub

    ''' <summary>
    ''' This has the same layout and ordering as r4261, with larger counts.
    ''' </summary>
    Sub r4265()
        ' The forty counts below add to 409 (22 + 21 + 19×4 + 18 + 16 + 15 + 13×2 + 12 + 11×2 +
        ' 10×2 + 9 + 8×8 + 7×5 + 6×3 + 5×7). That leaves 165 of this 574 outside them.
        kazz = 574

        ' These six values add to 100.
        aa(1) = 15
        ' aa(2) at 33 is again the largest, and by a wider margin than in r4261 (33 against aa(4)
        ' at 30).
        aa(2) = 33
        aa(3) = 6
        aa(4) = 30
        aa(5) = 9
        aa(6) = 7

        ' Counts fall from 22 to 5 in non-increasing order. Keeping the order and the index
        ' pairing means reordering a combination together with its count and payout.
        dmk(1) = CType(246, String)
        ' The top count is 22 of 574, about 3.8 percent, against 12 of 291 in r4261, about 4.1
        ' percent.
        dmk2(1) = CType(22, String)
        hhai(1) = 2931
        dmk(2) = CType(421, String)
        dmk2(2) = CType(21, String)
        hhai(2) = 4221
        ' Entries 3 to 6 share a count of 19. Their hhai values, 6500, 3007, 1764 and 2720, show
        ' again that a tie keeps no hhai order.
        dmk(3) = CType(245, String)
        dmk2(3) = CType(19, String)
        hhai(3) = 6500
        dmk(4) = CType(425, String)
        dmk2(4) = CType(19, String)
        hhai(4) = 3007
        dmk(5) = CType(426, String)
        dmk2(5) = CType(19, String)
        hhai(5) = 1764
        dmk(6) = CType(462, String)
        dmk2(6) = CType(19, String)
        hhai(6) = 2720
        dmk(7) = CType(243, String)
        dmk2(7) = CType(18, String)
        hhai(7) = 5345
        dmk(8) = CType(452, String)
        dmk2(8) = CType(16, String)
        hhai(8) = 4613
        dmk(9) = CType(241, String)
        dmk2(9) = CType(15, String)
        hhai(9) = 2656
        dmk(10) = CType(216, String)
        dmk2(10) = CType(13, String)
        hhai(10) = 8306
        dmk(11) = CType(214, String)
        dmk2(11) = CType(13, String)
        hhai(11) = 3092
        dmk(12) = CType(142, String)
        dmk2(12) = CType(12, String)
        hhai(12) = 3670
        dmk(13) = CType(456, String)
        dmk2(13) = CType(11, String)
        hhai(13) = 3565
        dmk(14) = CType(423, String)
        dmk2(14) = CType(11, String)
        hhai(14) = 4625
        dmk(15) = CType(254, String)
        dmk2(15) = CType(10, String)
        hhai(15) = 5432
        dmk(16) = CType(143, String)
        dmk2(16) = CType(10, String)
        hhai(16) = 10843
        dmk(17) = CType(265, String)
        dmk2(17) = CType(9, String)
        hhai(17) = 5031
        ' Count 8 covers entries 18 to 25, eight entries worth 64.
        dmk(18) = CType(234, String)
        dmk2(18) = CType(8, String)
        hhai(18) = 6162
        dmk(19) = CType(261, String)
        dmk2(19) = CType(8, String)
        hhai(19) = 12296
        dmk(20) = CType(264, String)
        dmk2(20) = CType(8, String)
        hhai(20) = 3493
        dmk(21) = CType(236, String)
        dmk2(21) = CType(8, String)
        hhai(21) = 11710
        dmk(22) = CType(416, String)
        dmk2(22) = CType(8, String)
        hhai(22) = 4545
        dmk(23) = CType(461, String)
        dmk2(23) = CType(8, String)
        hhai(23) = 9133
        dmk(24) = CType(126, String)
        dmk2(24) = CType(8, String)
        hhai(24) = 5410
        ' 625, and 542 at entry 29, are the only combinations here that begin with 6 or 5. Both
        ' still use three different digits from 1 to 6.
        dmk(25) = CType(625, String)
        dmk2(25) = CType(8, String)
        hhai(25) = 15467
        dmk(26) = CType(251, String)
        dmk2(26) = CType(7, String)
        hhai(26) = 6481
        dmk(27) = CType(146, String)
        dmk2(27) = CType(7, String)
        hhai(27) = 4391
        dmk(28) = CType(256, String)
        dmk2(28) = CType(7, String)
        hhai(28) = 6160
        dmk(29) = CType(542, String)
        dmk2(29) = CType(7, String)
        hhai(29) = 11294
        dmk(30) = CType(164, String)
        dmk2(30) = CType(7, String)
        hhai(30) = 17865
        dmk(31) = CType(124, String)
        dmk2(31) = CType(6, String)
        hhai(31) = 1920
        dmk(32) = CType(213, String)
        dmk2(32) = CType(6, String)
        hhai(32) = 9520
        dmk(33) = CType(123, String)
        dmk2(33) = CType(6, String)
        hhai(33) = 9746
        ' The lowest count here is 5, against 3 in r4261 and 1 in r4263. Entries 34 to 40 hold 35
        ' of the 409.
        dmk(34) = CType(436, String)
        dmk2(34) = CType(5, String)
        hhai(34) = 8158
        dmk(35) = CType(415, String)
        dmk2(35) = CType(5, String)
        hhai(35) = 4202
        dmk(36) = CType(253, String)
        dmk2(36) = CType(5, String)
        hhai(36) = 11260
        dmk(37) = CType(125, String)
        dmk2(37) = CType(5, String)
        hhai(37) = 3630
        dmk(38) = CType(235, String)
        dmk2(38) = CType(5, String)
        hhai(38) = 12822
        dmk(39) = CType(463, String)
        dmk2(39) = CType(5, String)
        hhai(39) = 7376
        dmk(40) = CType(465, String)
        dmk2(40) = CType(5, String)
        hhai(40) = 5878
        ' The combination texts copied here are in no numeric order ("246", "421", "245" and so
        ' on). sdmk therefore follows the count order of dmk2, not the order of the combinations
        ' themselves.
        For A = 1 To 40
            sdmk(A) = dmk(A).ToString
        Next
    End Sub


End Class
