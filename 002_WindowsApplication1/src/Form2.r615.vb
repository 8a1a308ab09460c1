Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each load sub overwrites kazz, aa(1) to aa(6) and rows 1 to 40 in full, so calling another
    ''' one replaces the loaded period rather than adding to it. Rows are listed with dmk2 never
    ''' increasing.
    ''' </summary>
    Sub r6152()
        ' kazz is a fixed number written before the rows and not computed from them: 187 here, 227
        ' in r6153 and 132 in r6154. The caller must keep it in step with the rows that follow.
        kazz = 187
        ' In every period shown these six values add up to 99 or 100; here 43+7+5+9+15+20 = 99.
        aa(1) = 43 : aa(2) = 7 : aa(3) = 5 : aa(4) = 9 : aa(5) = 15 : aa(6) = 20
        ' dmk and dmk2 are String arrays, so these integer literals are stored as text. For
        ' example, dmk(1) becomes "125" and dmk2(1) becomes "8". This compiles only with Option
        ' Strict Off.
        dmk(1) = 125 : dmk2(1) = 8 : hhai(1) = 1517 : dmk(2) = 126 : dmk2(2) = 8 : hhai(2) = 1215 : dmk(3) = 124 : dmk2(3) = 6 : hhai(3) = 3070
        ' Each row i is spread over three parallel arrays, dmk(i), dmk2(i) and hhai(i). Set all
        ' three together so a row's values never end up under different indexes.
        dmk(4) = 162 : dmk2(4) = 6 : hhai(4) = 1826 : dmk(5) = 165 : dmk2(5) = 6 : hhai(5) = 2866 : dmk(6) = 153 : dmk2(6) = 5 : hhai(6) = 1960
        ' In this period every dmk is three distinct digits from 1 to 6, and no code repeats
        ' across the 40 rows. For example, 612, 615 and 621 are separate rows, so dmk can tell
        ' rows apart here.
        dmk(7) = 164 : dmk2(7) = 5 : hhai(7) = 2228 : dmk(8) = 156 : dmk2(8) = 5 : hhai(8) = 1168 : dmk(9) = 612 : dmk2(9) = 5 : hhai(9) = 1576
        dmk(10) = 615 : dmk2(10) = 5 : hhai(10) = 1528 : dmk(11) = 621 : dmk2(11) = 5 : hhai(11) = 6952 : dmk(12) = 132 : dmk2(12) = 4 : hhai(12) = 5040
        dmk(13) = 214 : dmk2(13) = 4 : hhai(13) = 6245 : dmk(14) = 512 : dmk2(14) = 4 : hhai(14) = 10212 : dmk(15) = 123 : dmk2(15) = 4 : hhai(15) = 1807
        dmk(16) = 614 : dmk2(16) = 4 : hhai(16) = 18342 : dmk(17) = 143 : dmk2(17) = 4 : hhai(17) = 2155 : dmk(18) = 152 : dmk2(18) = 4 : hhai(18) = 2935
        ' Rows with equal dmk2 are not ordered by hhai. Rows 20 and 21 hold 26186 and 41590, then
        ' row 22 drops to 2346, so any ranking by hhai must sort explicitly.
        dmk(19) = 652 : dmk2(19) = 4 : hhai(19) = 7550 : dmk(20) = 431 : dmk2(20) = 3 : hhai(20) = 26186 : dmk(21) = 463 : dmk2(21) = 3 : hhai(21) = 41590
        dmk(22) = 135 : dmk2(22) = 3 : hhai(22) = 2346 : dmk(23) = 516 : dmk2(23) = 3 : hhai(23) = 1710 : dmk(24) = 526 : dmk2(24) = 3 : hhai(24) = 5793
        dmk(25) = 561 : dmk2(25) = 3 : hhai(25) = 2536 : dmk(26) = 145 : dmk2(26) = 3 : hhai(26) = 3890 : dmk(27) = 154 : dmk2(27) = 3 : hhai(27) = 5236
        dmk(28) = 146 : dmk2(28) = 3 : hhai(28) = 3023 : dmk(29) = 216 : dmk2(29) = 3 : hhai(29) = 6290 : dmk(30) = 415 : dmk2(30) = 3 : hhai(30) = 15076
        ' dmk2 drops to 2 at row 31 and stays there through row 40, so 2 is the smallest dmk2 in
        ' this period.
        dmk(31) = 263 : dmk2(31) = 2 : hhai(31) = 16955 : dmk(32) = 546 : dmk2(32) = 2 : hhai(32) = 6665 : dmk(33) = 462 : dmk2(33) = 2 : hhai(33) = 8575
        dmk(34) = 562 : dmk2(34) = 2 : hhai(34) = 11625 : dmk(35) = 563 : dmk2(35) = 2 : hhai(35) = 16650 : dmk(36) = 314 : dmk2(36) = 2 : hhai(36) = 7680
        dmk(37) = 352 : dmk2(37) = 2 : hhai(37) = 19140 : dmk(38) = 514 : dmk2(38) = 2 : hhai(38) = 9265 : dmk(39) = 136 : dmk2(39) = 2 : hhai(39) = 7040
        ' Row 40 is the last row filled. Every load sub and its loop stop at index 40 and leave
        ' index 0 untouched, so the arrays need an upper bound of at least 40. Adding a row means
        ' raising every bound together.
        dmk(40) = 625 : dmk2(40) = 2 : hhai(40) = 7420
        ' Because dmk already holds text, ToString returns that same string, so sdmk(i) always
        ' ends up equal to dmk(i).
        For i As Integer = 1 To 40
            ' sdmk is filled only after all 40 dmk entries are set, so it mirrors the finished
            ' period.
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout and sizing rules as r6152; only the values differ.
    ''' </summary>
    Sub r6153()
        ' kazz differs from r6152 while the row count stays 40, so kazz is not a row count.
        kazz = 227
        ' These six add up to 100 here: 46+7+11+9+10+17.
        aa(1) = 46 : aa(2) = 7 : aa(3) = 11 : aa(4) = 9 : aa(5) = 10 : aa(6) = 17
        ' This period starts with a dmk2 of 9, higher than r6152's 8, and falls to 2 by row 30.
        dmk(1) = 165 : dmk2(1) = 9 : hhai(1) = 1321 : dmk(2) = 142 : dmk2(2) = 8 : hhai(2) = 4007 : dmk(3) = 162 : dmk2(3) = 8 : hhai(3) = 3078
        dmk(4) = 132 : dmk2(4) = 8 : hhai(4) = 8630 : dmk(5) = 123 : dmk2(5) = 7 : hhai(5) = 5924 : dmk(6) = 156 : dmk2(6) = 7 : hhai(6) = 1970
        dmk(7) = 136 : dmk2(7) = 6 : hhai(7) = 2831 : dmk(8) = 126 : dmk2(8) = 6 : hhai(8) = 3873 : dmk(9) = 163 : dmk2(9) = 6 : hhai(9) = 1530
        dmk(10) = 153 : dmk2(10) = 6 : hhai(10) = 5795 : dmk(11) = 615 : dmk2(11) = 6 : hhai(11) = 1588 : dmk(12) = 651 : dmk2(12) = 6 : hhai(12) = 2776
        dmk(13) = 154 : dmk2(13) = 5 : hhai(13) = 4618 : dmk(14) = 316 : dmk2(14) = 5 : hhai(14) = 3038 : dmk(15) = 152 : dmk2(15) = 4 : hhai(15) = 6925
        dmk(16) = 134 : dmk2(16) = 4 : hhai(16) = 4487 : dmk(17) = 135 : dmk2(17) = 4 : hhai(17) = 2037 : dmk(18) = 415 : dmk2(18) = 4 : hhai(18) = 13555
        dmk(19) = 613 : dmk2(19) = 4 : hhai(19) = 10597 : dmk(20) = 145 : dmk2(20) = 4 : hhai(20) = 6980 : dmk(21) = 146 : dmk2(21) = 4 : hhai(21) = 6135
        dmk(22) = 356 : dmk2(22) = 3 : hhai(22) = 3470 : dmk(23) = 215 : dmk2(23) = 3 : hhai(23) = 11093 : dmk(24) = 561 : dmk2(24) = 3 : hhai(24) = 2536
        ' hhai(25) = 23826 is the second largest value in this period. The largest, 24070, sits in
        ' the last row, so row position says nothing about hhai size.
        dmk(25) = 312 : dmk2(25) = 3 : hhai(25) = 23826 : dmk(26) = 314 : dmk2(26) = 3 : hhai(26) = 4693 : dmk(27) = 631 : dmk2(27) = 3 : hhai(27) = 6633
        dmk(28) = 125 : dmk2(28) = 3 : hhai(28) = 4930 : dmk(29) = 653 : dmk2(29) = 3 : hhai(29) = 7886 : dmk(30) = 231 : dmk2(30) = 2 : hhai(30) = 10465
        dmk(31) = 361 : dmk2(31) = 2 : hhai(31) = 2375 : dmk(32) = 413 : dmk2(32) = 2 : hhai(32) = 2735 : dmk(33) = 234 : dmk2(33) = 2 : hhai(33) = 1600
        dmk(34) = 416 : dmk2(34) = 2 : hhai(34) = 7685 : dmk(35) = 451 : dmk2(35) = 2 : hhai(35) = 3705 : dmk(36) = 514 : dmk2(36) = 2 : hhai(36) = 6185
        dmk(37) = 524 : dmk2(37) = 2 : hhai(37) = 5395 : dmk(38) = 526 : dmk2(38) = 2 : hhai(38) = 6475 : dmk(39) = 143 : dmk2(39) = 2 : hhai(39) = 5055
        ' Row 40 holds the largest hhai in this period even though it has the lowest dmk2.
        dmk(40) = 564 : dmk2(40) = 2 : hhai(40) = 24070
        For i As Integer = 1 To 40
            ' The loop runs after the rows are filled, so sdmk matches this period and not the one
            ' loaded before.
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout as r6152, but its dmk2 column starts at the two-digit value 10 and reaches 1 in
    ''' rows 33 to 40. The other periods stop at 2.
    ''' </summary>
    Sub r6154()
        kazz = 132
        ' These six add up to 100 here: 45+6+8+11+15+15.
        aa(1) = 45 : aa(2) = 6 : aa(3) = 8 : aa(4) = 11 : aa(5) = 15 : aa(6) = 15
        ' Here dmk2(1) is "10". Compared as text it sorts before "2", so convert dmk2 to a number
        ' before comparing or ordering rows.
        dmk(1) = 164 : dmk2(1) = 10 : hhai(1) = 2060 : dmk(2) = 162 : dmk2(2) = 6 : hhai(2) = 5005 : dmk(3) = 156 : dmk2(3) = 6 : hhai(3) = 2943
        ' dmk2 falls straight from 10 in row 1 to 6 in rows 2 to 4, so consecutive rows can skip
        ' several values.
        dmk(4) = 615 : dmk2(4) = 6 : hhai(4) = 1816 : dmk(5) = 135 : dmk2(5) = 5 : hhai(5) = 5470 : dmk(6) = 154 : dmk2(6) = 4 : hhai(6) = 2617
        dmk(7) = 136 : dmk2(7) = 3 : hhai(7) = 1746 : dmk(8) = 145 : dmk2(8) = 3 : hhai(8) = 7190 : dmk(9) = 146 : dmk2(9) = 3 : hhai(9) = 1086
        dmk(10) = 415 : dmk2(10) = 3 : hhai(10) = 6346 : dmk(11) = 416 : dmk2(11) = 3 : hhai(11) = 3530 : dmk(12) = 126 : dmk2(12) = 3 : hhai(12) = 2806
        dmk(13) = 634 : dmk2(13) = 3 : hhai(13) = 12873 : dmk(14) = 124 : dmk2(14) = 2 : hhai(14) = 3375 : dmk(15) = 165 : dmk2(15) = 2 : hhai(15) = 1025
        dmk(16) = 213 : dmk2(16) = 2 : hhai(16) = 4060 : dmk(17) = 241 : dmk2(17) = 2 : hhai(17) = 4300 : dmk(18) = 324 : dmk2(18) = 2 : hhai(18) = 10480
        ' hhai(19) = 93395 is above the 32767 limit of a 16-bit Short, so hhai's element type must
        ' be at least a 32-bit Integer.
        dmk(19) = 326 : dmk2(19) = 2 : hhai(19) = 93395 : dmk(20) = 361 : dmk2(20) = 2 : hhai(20) = 6875 : dmk(21) = 152 : dmk2(21) = 2 : hhai(21) = 3075
        dmk(22) = 132 : dmk2(22) = 2 : hhai(22) = 2595 : dmk(23) = 456 : dmk2(23) = 2 : hhai(23) = 4755 : dmk(24) = 531 : dmk2(24) = 2 : hhai(24) = 44710
        dmk(25) = 546 : dmk2(25) = 2 : hhai(25) = 52145 : dmk(26) = 561 : dmk2(26) = 2 : hhai(26) = 2250 : dmk(27) = 564 : dmk2(27) = 2 : hhai(27) = 10635
        dmk(28) = 613 : dmk2(28) = 2 : hhai(28) = 21830 : dmk(29) = 614 : dmk2(29) = 2 : hhai(29) = 775 : dmk(30) = 142 : dmk2(30) = 2 : hhai(30) = 1695
        ' hhai(32) here and hhai(36) on the next line are both 1310, so hhai values can repeat
        ' within a period and cannot identify a row.
        dmk(31) = 134 : dmk2(31) = 2 : hhai(31) = 1950 : dmk(32) = 651 : dmk2(32) = 2 : hhai(32) = 1310 : dmk(33) = 412 : dmk2(33) = 1 : hhai(33) = 5350
        dmk(34) = 413 : dmk2(34) = 1 : hhai(34) = 6330 : dmk(35) = 214 : dmk2(35) = 1 : hhai(35) = 9870 : dmk(36) = 163 : dmk2(36) = 1 : hhai(36) = 1310
        dmk(37) = 435 : dmk2(37) = 1 : hhai(37) = 6710 : dmk(38) = 436 : dmk2(38) = 1 : hhai(38) = 25290 : dmk(39) = 451 : dmk2(39) = 1 : hhai(39) = 3580
        ' dmk2 is 1 for the last eight rows, 33 to 40, the lowest value in any of the three
        ' periods.
        dmk(40) = 246 : dmk2(40) = 1 : hhai(40) = 25030
        For i As Integer = 1 To 40
            ' As in the other load subs, sdmk(i) ends up as the same text as dmk(i) for rows 1 to
            ' 40.
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
End Class
