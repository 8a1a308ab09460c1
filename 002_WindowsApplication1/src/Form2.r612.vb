' Holds three fixed data sets, each loaded by its own Sub into the same form-level fields: a
' scalar kazz, six values in aa(1) through aa(6), and 40 parallel rows in dmk, dmk2 and hhai,
' followed by a string copy of each dmk value in sdmk. Row i of the three arrays belongs together,
' so any edit must keep the same index across dmk, dmk2 and hhai. Within each set the rows are
' listed so that dmk2 never increases from row 1 to row 40. Because all three Subs write the same
' slots, only the data of the most recently called one remains afterwards, and index 0 of each
' array is not touched.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Loads the first set: kazz becomes 251, aa gets six values and 40 rows fill dmk, dmk2 and
    ''' hhai. Each array needs an upper bound of at least 40, or the assignments throw
    ''' IndexOutOfRangeException.
    ''' </summary>
    Sub r6123()
        kazz = 251
        aa(1) = 41 : aa(2) = 20 : aa(3) = 10 : aa(4) = 7 : aa(5) = 4 : aa(6) = 17
        ' Every dmk entry in all three sets is a three-digit number with distinct digits between 1
        ' and 6, for example 126 or 613. In this set dmk2 falls from 15 in row 1 to 2 by row 30
        ' and stays at 2 through row 40.
        dmk(1) = 126 : dmk2(1) = 15 : hhai(1) = 1151
        dmk(2) = 162 : dmk2(2) = 14 : hhai(2) = 1294
        dmk(3) = 132 : dmk2(3) = 12 : hhai(3) = 2938
        dmk(4) = 163 : dmk2(4) = 10 : hhai(4) = 3404
        dmk(5) = 123 : dmk2(5) = 8 : hhai(5) = 5407
        dmk(6) = 125 : dmk2(6) = 8 : hhai(6) = 4300
        dmk(7) = 164 : dmk2(7) = 8 : hhai(7) = 5546
        dmk(8) = 213 : dmk2(8) = 8 : hhai(8) = 3362
        dmk(9) = 216 : dmk2(9) = 7 : hhai(9) = 2217
        dmk(10) = 613 : dmk2(10) = 7 : hhai(10) = 2101
        dmk(11) = 124 : dmk2(11) = 6 : hhai(11) = 2690
        dmk(12) = 261 : dmk2(12) = 6 : hhai(12) = 2510
        dmk(13) = 215 : dmk2(13) = 6 : hhai(13) = 5226
        dmk(14) = 136 : dmk2(14) = 5 : hhai(14) = 2374
        dmk(15) = 364 : dmk2(15) = 4 : hhai(15) = 22955
        dmk(16) = 612 : dmk2(16) = 4 : hhai(16) = 2220
        dmk(17) = 152 : dmk2(17) = 4 : hhai(17) = 5100
        dmk(18) = 621 : dmk2(18) = 4 : hhai(18) = 2125
        dmk(19) = 631 : dmk2(19) = 4 : hhai(19) = 4915
        dmk(20) = 265 : dmk2(20) = 3 : hhai(20) = 12536
        dmk(21) = 156 : dmk2(21) = 3 : hhai(21) = 4923
        dmk(22) = 365 : dmk2(22) = 3 : hhai(22) = 25790
        dmk(23) = 426 : dmk2(23) = 3 : hhai(23) = 25400
        dmk(24) = 461 : dmk2(24) = 3 : hhai(24) = 27073
        dmk(25) = 231 : dmk2(25) = 3 : hhai(25) = 8876
        dmk(26) = 246 : dmk2(26) = 3 : hhai(26) = 12950
        dmk(27) = 256 : dmk2(27) = 3 : hhai(27) = 7913
        dmk(28) = 623 : dmk2(28) = 3 : hhai(28) = 2756
        dmk(29) = 146 : dmk2(29) = 3 : hhai(29) = 5296
        dmk(30) = 345 : dmk2(30) = 2 : hhai(30) = 22285
        dmk(31) = 356 : dmk2(31) = 2 : hhai(31) = 21465
        dmk(32) = 361 : dmk2(32) = 2 : hhai(32) = 5290
        dmk(33) = 134 : dmk2(33) = 2 : hhai(33) = 13385
        dmk(34) = 142 : dmk2(34) = 2 : hhai(34) = 20695
        dmk(35) = 412 : dmk2(35) = 2 : hhai(35) = 13415
        dmk(36) = 241 : dmk2(36) = 2 : hhai(36) = 20925
        dmk(37) = 436 : dmk2(37) = 2 : hhai(37) = 18405
        dmk(38) = 263 : dmk2(38) = 2 : hhai(38) = 17000
        dmk(39) = 564 : dmk2(39) = 2 : hhai(39) = 7405
        dmk(40) = 264 : dmk2(40) = 2 : hhai(40) = 7870
        ' Runs only after every dmk row is set, so sdmk mirrors the finished table. For example,
        ' dmk(10) = 613 gives sdmk(10) = "613". Moving this loop above the assignments would copy
        ' whatever dmk held before.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Second set, with the same layout as r6123 and kazz = 360. Here dmk2 starts at 21 in both of
    ''' the first two rows and ends at 3. The dmk values also appear in a different order, so a
    ''' given row index does not hold the same dmk value from one set to the next.
    ''' </summary>
    Sub r6124()
        kazz = 360
        aa(1) = 45 : aa(2) = 16 : aa(3) = 6 : aa(4) = 11 : aa(5) = 3 : aa(6) = 18
        dmk(1) = 126 : dmk2(1) = 21 : hhai(1) = 1369
        dmk(2) = 162 : dmk2(2) = 21 : hhai(2) = 1229
        dmk(3) = 164 : dmk2(3) = 17 : hhai(3) = 2242
        dmk(4) = 216 : dmk2(4) = 17 : hhai(4) = 3048
        dmk(5) = 612 : dmk2(5) = 16 : hhai(5) = 3036
        dmk(6) = 123 : dmk2(6) = 13 : hhai(6) = 2416
        dmk(7) = 124 : dmk2(7) = 13 : hhai(7) = 2983
        dmk(8) = 416 : dmk2(8) = 12 : hhai(8) = 5234
        dmk(9) = 146 : dmk2(9) = 11 : hhai(9) = 1940
        dmk(10) = 134 : dmk2(10) = 10 : hhai(10) = 6468
        dmk(11) = 165 : dmk2(11) = 9 : hhai(11) = 4964
        dmk(12) = 214 : dmk2(12) = 8 : hhai(12) = 3562
        dmk(13) = 163 : dmk2(13) = 8 : hhai(13) = 3067
        dmk(14) = 125 : dmk2(14) = 7 : hhai(14) = 3467
        dmk(15) = 145 : dmk2(15) = 6 : hhai(15) = 7725
        dmk(16) = 614 : dmk2(16) = 6 : hhai(16) = 4875
        dmk(17) = 621 : dmk2(17) = 6 : hhai(17) = 1890
        dmk(18) = 426 : dmk2(18) = 5 : hhai(18) = 17626
        dmk(19) = 461 : dmk2(19) = 5 : hhai(19) = 7816
        dmk(20) = 142 : dmk2(20) = 5 : hhai(20) = 1794
        dmk(21) = 246 : dmk2(21) = 5 : hhai(21) = 3158
        dmk(22) = 615 : dmk2(22) = 5 : hhai(22) = 5248
        dmk(23) = 132 : dmk2(23) = 5 : hhai(23) = 5918
        dmk(24) = 641 : dmk2(24) = 5 : hhai(24) = 6880
        dmk(25) = 153 : dmk2(25) = 4 : hhai(25) = 8172
        dmk(26) = 613 : dmk2(26) = 4 : hhai(26) = 3092
        dmk(27) = 213 : dmk2(27) = 4 : hhai(27) = 5557
        dmk(28) = 645 : dmk2(28) = 4 : hhai(28) = 12985
        dmk(29) = 143 : dmk2(29) = 3 : hhai(29) = 4233
        dmk(30) = 431 : dmk2(30) = 3 : hhai(30) = 31093
        dmk(31) = 241 : dmk2(31) = 3 : hhai(31) = 5030
        dmk(32) = 462 : dmk2(32) = 3 : hhai(32) = 12076
        dmk(33) = 135 : dmk2(33) = 3 : hhai(33) = 4133
        dmk(34) = 261 : dmk2(34) = 3 : hhai(34) = 4466
        dmk(35) = 264 : dmk2(35) = 3 : hhai(35) = 5956
        dmk(36) = 312 : dmk2(36) = 3 : hhai(36) = 15100
        dmk(37) = 364 : dmk2(37) = 3 : hhai(37) = 49773
        dmk(38) = 623 : dmk2(38) = 3 : hhai(38) = 30086
        dmk(39) = 413 : dmk2(39) = 3 : hhai(39) = 13356
        dmk(40) = 642 : dmk2(40) = 3 : hhai(40) = 7643

        ' Same copy step as in r6123. Within these Subs sdmk is written only by these loops, so
        ' skipping it would leave the previous set's strings beside this set's dmk values.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
End Sub
    ''' <summary>
    ''' Third set, with kazz = 142 and smaller counts: dmk2 runs from 8 down to 1. Row 1 holds 613
    ''' rather than 126, so code that reads a fixed row index gets a different dmk here than after
    ''' r6123 or r6124.
    ''' </summary>
    Sub r6125()
        kazz = 142
        aa(1) = 39 : aa(2) = 17 : aa(3) = 7 : aa(4) = 6 : aa(5) = 8 : aa(6) = 23
        dmk(1) = 613 : dmk2(1) = 8 : hhai(1) = 7026
        dmk(2) = 162 : dmk2(2) = 7 : hhai(2) = 2288
        dmk(3) = 123 : dmk2(3) = 5 : hhai(3) = 5150
        dmk(4) = 163 : dmk2(4) = 5 : hhai(4) = 3714
        dmk(5) = 612 : dmk2(5) = 5 : hhai(5) = 1656
        dmk(6) = 156 : dmk2(6) = 5 : hhai(6) = 3078
        dmk(7) = 165 : dmk2(7) = 4 : hhai(7) = 5252
        dmk(8) = 214 : dmk2(8) = 4 : hhai(8) = 4847
        dmk(9) = 216 : dmk2(9) = 4 : hhai(9) = 2230
        dmk(10) = 125 : dmk2(10) = 4 : hhai(10) = 1675
        dmk(11) = 164 : dmk2(11) = 4 : hhai(11) = 4542
        dmk(12) = 126 : dmk2(12) = 3 : hhai(12) = 1533
        dmk(13) = 341 : dmk2(13) = 3 : hhai(13) = 12873
        dmk(14) = 521 : dmk2(14) = 3 : hhai(14) = 39890
        dmk(15) = 213 : dmk2(15) = 3 : hhai(15) = 5096
        dmk(16) = 124 : dmk2(16) = 3 : hhai(16) = 5250
        dmk(17) = 642 : dmk2(17) = 3 : hhai(17) = 4890
        dmk(18) = 215 : dmk2(18) = 2 : hhai(18) = 1840
        dmk(19) = 136 : dmk2(19) = 2 : hhai(19) = 3920
        dmk(20) = 236 : dmk2(20) = 2 : hhai(20) = 2905
        dmk(21) = 241 : dmk2(21) = 2 : hhai(21) = 18010
        dmk(22) = 265 : dmk2(22) = 2 : hhai(22) = 4560
        dmk(23) = 145 : dmk2(23) = 2 : hhai(23) = 7360
        dmk(24) = 356 : dmk2(24) = 2 : hhai(24) = 75980
        dmk(25) = 361 : dmk2(25) = 2 : hhai(25) = 10155
        dmk(26) = 416 : dmk2(26) = 2 : hhai(26) = 9820
        dmk(27) = 516 : dmk2(27) = 2 : hhai(27) = 4270
        dmk(28) = 146 : dmk2(28) = 2 : hhai(28) = 8145
        dmk(29) = 541 : dmk2(29) = 2 : hhai(29) = 11415
        dmk(30) = 153 : dmk2(30) = 2 : hhai(30) = 5735
        dmk(31) = 154 : dmk2(31) = 2 : hhai(31) = 18625
        dmk(32) = 614 : dmk2(32) = 2 : hhai(32) = 2790
        dmk(33) = 621 : dmk2(33) = 2 : hhai(33) = 3500
        dmk(34) = 635 : dmk2(34) = 2 : hhai(34) = 29470
        dmk(35) = 134 : dmk2(35) = 2 : hhai(35) = 1545
        dmk(36) = 651 : dmk2(36) = 2 : hhai(36) = 3525
        dmk(37) = 652 : dmk2(37) = 2 : hhai(37) = 4755
        dmk(38) = 653 : dmk2(38) = 2 : hhai(38) = 11355
        ' These last two rows are the only ones in any of the three sets with dmk2 = 1.
        dmk(39) = 132 : dmk2(39) = 1 : hhai(39) = 6370
        dmk(40) = 421 : dmk2(40) = 1 : hhai(40) = 10590

        ' Converts each dmk value to its decimal text, so dmk(24) = 356 yields "356". This keeps
        ' sdmk aligned index by index with dmk.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
End Class
