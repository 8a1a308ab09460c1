' Fills the form's shared tables with one of three fixed data sets, and calling a given Sub
' selects that set. Every Sub writes the same slots: one value into kazz, six values into aa(1) to
' aa(6), and forty parallel rows across dmk, dmk2 and hhai at indexes 1 to 40. Each Sub then
' rebuilds sdmk from dmk. Because the slots are shared, whichever Sub ran last decides what the
' rest of the form reads, and index 0 and anything past the written ranges keep their earlier
' contents. The Subs take no arguments and return nothing, so callers see the result only through
' these fields.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

#Region "dmk"
    ''' <summary>
    ''' Loads the first set. Rows are listed in non-increasing order of dmk2, from 17 down to 4, so
    ''' row 1 holds the largest dmk2. Ties are not ordered by dmk: rows 4 and 5 run 126 then 162,
    ''' but rows 6 and 7 run 612 then 316.
    ''' </summary>
    Sub r6321()
        ' kazz takes one value per set and differs among the three: 399 here, 242 and 96 in the
        ' others.
        kazz = 399
        ' aa is filled at indexes 1 to 6 only, the same six slots the other two Subs write.
        aa(1) = 25 : aa(2) = 18 : aa(3) = 22 : aa(4) = 6 : aa(5) = 3 : aa(6) = 25
        ' Each line fills one row across the three parallel arrays, so row 1 pairs dmk 136 with
        ' dmk2 17 and hhai 2215. Changing one array's entry without the others on the same line
        ' misaligns that row.
        dmk(1) = 136 : dmk2(1) = 17 : hhai(1) = 2215
        ' In all three sets, every dmk value is a three-digit number built from three different
        ' digits between 1 and 6.
        dmk(2) = 623 : dmk2(2) = 17 : hhai(2) = 2318
        dmk(3) = 361 : dmk2(3) = 15 : hhai(3) = 3407
        dmk(4) = 126 : dmk2(4) = 12 : hhai(4) = 3345
        dmk(5) = 162 : dmk2(5) = 12 : hhai(5) = 3875
        dmk(6) = 612 : dmk2(6) = 11 : hhai(6) = 3017
        dmk(7) = 316 : dmk2(7) = 11 : hhai(7) = 5394
        dmk(8) = 123 : dmk2(8) = 10 : hhai(8) = 2289
        dmk(9) = 163 : dmk2(9) = 10 : hhai(9) = 3423
        dmk(10) = 216 : dmk2(10) = 8 : hhai(10) = 3438
        dmk(11) = 231 : dmk2(11) = 8 : hhai(11) = 3000
        dmk(12) = 613 : dmk2(12) = 8 : hhai(12) = 2573
        dmk(13) = 132 : dmk2(13) = 8 : hhai(13) = 1931
        dmk(14) = 631 : dmk2(14) = 8 : hhai(14) = 2152
        dmk(15) = 634 : dmk2(15) = 8 : hhai(15) = 11160
        dmk(16) = 326 : dmk2(16) = 7 : hhai(16) = 3397
        dmk(17) = 621 : dmk2(17) = 7 : hhai(17) = 6597
        dmk(18) = 312 : dmk2(18) = 7 : hhai(18) = 4358
        dmk(19) = 364 : dmk2(19) = 7 : hhai(19) = 11495
        dmk(20) = 213 : dmk2(20) = 7 : hhai(20) = 5010
        dmk(21) = 635 : dmk2(21) = 7 : hhai(21) = 8018
        dmk(22) = 264 : dmk2(22) = 6 : hhai(22) = 16195
        dmk(23) = 215 : dmk2(23) = 6 : hhai(23) = 11250
        dmk(24) = 632 : dmk2(24) = 6 : hhai(24) = 3500
        dmk(25) = 314 : dmk2(25) = 6 : hhai(25) = 5471
        dmk(26) = 362 : dmk2(26) = 6 : hhai(26) = 2495
        dmk(27) = 135 : dmk2(27) = 5 : hhai(27) = 4918
        dmk(28) = 214 : dmk2(28) = 5 : hhai(28) = 6326
        dmk(29) = 236 : dmk2(29) = 5 : hhai(29) = 1550
        dmk(30) = 365 : dmk2(30) = 5 : hhai(30) = 5148
        dmk(31) = 324 : dmk2(31) = 5 : hhai(31) = 7408
        dmk(32) = 124 : dmk2(32) = 5 : hhai(32) = 8034
        dmk(33) = 651 : dmk2(33) = 5 : hhai(33) = 11762
        dmk(34) = 234 : dmk2(34) = 4 : hhai(34) = 8080
        dmk(35) = 265 : dmk2(35) = 4 : hhai(35) = 12660
        dmk(36) = 235 : dmk2(36) = 4 : hhai(36) = 15142
        dmk(37) = 624 : dmk2(37) = 4 : hhai(37) = 10730
        dmk(38) = 625 : dmk2(38) = 4 : hhai(38) = 11172
        dmk(39) = 134 : dmk2(39) = 4 : hhai(39) = 3505
        dmk(40) = 261 : dmk2(40) = 4 : hhai(40) = 4595
        ' sdmk holds text copies of dmk, so it must be rebuilt after dmk is filled. For example,
        ' dmk(1) = 136 yields sdmk(1) = "136". Without this loop, sdmk would still hold the text
        ' of the previously loaded set.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads the second set, with kazz 242. As in the first set, dmk2 never rises from one row to
    ''' the next, here running from 8 down to 3.
    ''' </summary>
    Sub r6324()
        kazz = 242
        aa(1) = 17 : aa(2) = 24 : aa(3) = 20 : aa(4) = 14 : aa(5) = 5 : aa(6) = 21
        dmk(1) = 236 : dmk2(1) = 8 : hhai(1) = 1736
        dmk(2) = 263 : dmk2(2) = 7 : hhai(2) = 2848
        dmk(3) = 123 : dmk2(3) = 6 : hhai(3) = 3050
        dmk(4) = 362 : dmk2(4) = 6 : hhai(4) = 2446
        dmk(5) = 213 : dmk2(5) = 5 : hhai(5) = 3650
        dmk(6) = 346 : dmk2(6) = 5 : hhai(6) = 2626
        dmk(7) = 126 : dmk2(7) = 5 : hhai(7) = 3888
        dmk(8) = 634 : dmk2(8) = 5 : hhai(8) = 3318
        ' hhai is not sorted. Row 9 holds 29534, the largest value in this set, while its
        ' neighbours hold 3318 and 19475.
        dmk(9) = 643 : dmk2(9) = 5 : hhai(9) = 29534
        dmk(10) = 256 : dmk2(10) = 4 : hhai(10) = 19475
        dmk(11) = 261 : dmk2(11) = 4 : hhai(11) = 4657
        dmk(12) = 135 : dmk2(12) = 4 : hhai(12) = 11022
        dmk(13) = 264 : dmk2(13) = 4 : hhai(13) = 7477
        dmk(14) = 324 : dmk2(14) = 4 : hhai(14) = 2007
        dmk(15) = 231 : dmk2(15) = 4 : hhai(15) = 2770
        dmk(16) = 234 : dmk2(16) = 4 : hhai(16) = 4855
        dmk(17) = 435 : dmk2(17) = 4 : hhai(17) = 20237
        dmk(18) = 462 : dmk2(18) = 4 : hhai(18) = 4670
        dmk(19) = 465 : dmk2(19) = 4 : hhai(19) = 10542
        dmk(20) = 621 : dmk2(20) = 4 : hhai(20) = 4147
        dmk(21) = 623 : dmk2(21) = 4 : hhai(21) = 2677
        dmk(22) = 624 : dmk2(22) = 4 : hhai(22) = 2210
        dmk(23) = 625 : dmk2(23) = 4 : hhai(23) = 10442
        dmk(24) = 632 : dmk2(24) = 4 : hhai(24) = 1765
        dmk(25) = 136 : dmk2(25) = 4 : hhai(25) = 3765
        dmk(26) = 243 : dmk2(26) = 4 : hhai(26) = 10030
        dmk(27) = 361 : dmk2(27) = 3 : hhai(27) = 2310
        dmk(28) = 163 : dmk2(28) = 3 : hhai(28) = 9266
        dmk(29) = 412 : dmk2(29) = 3 : hhai(29) = 12513
        dmk(30) = 143 : dmk2(30) = 3 : hhai(30) = 4850
        dmk(31) = 216 : dmk2(31) = 3 : hhai(31) = 8956
        dmk(32) = 312 : dmk2(32) = 3 : hhai(32) = 5456
        dmk(33) = 315 : dmk2(33) = 3 : hhai(33) = 7006
        dmk(34) = 316 : dmk2(34) = 3 : hhai(34) = 6516
        dmk(35) = 246 : dmk2(35) = 3 : hhai(35) = 8196
        dmk(36) = 326 : dmk2(36) = 3 : hhai(36) = 3253
        dmk(37) = 631 : dmk2(37) = 3 : hhai(37) = 2713
        dmk(38) = 342 : dmk2(38) = 3 : hhai(38) = 14093
        dmk(39) = 345 : dmk2(39) = 3 : hhai(39) = 11446
        dmk(40) = 641 : dmk2(40) = 3 : hhai(40) = 7786
        ' The loop bound is fixed at 40, matching the forty rows written above. Adding a row would
        ' also need a wider loop and arrays large enough to hold it.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads the third set, with kazz 96 and the smallest dmk2 values: 7 in row 1, then 4, 3 and 2,
    ''' and 1 from row 23 through row 40.
    ''' </summary>
    Sub r6325()
        kazz = 96
        aa(1) = 5 : aa(2) = 28 : aa(3) = 22 : aa(4) = 9 : aa(5) = 8 : aa(6) = 26
        dmk(1) = 623 : dmk2(1) = 7 : hhai(1) = 2414
        dmk(2) = 234 : dmk2(2) = 4 : hhai(2) = 2267
        dmk(3) = 632 : dmk2(3) = 4 : hhai(3) = 1737
        dmk(4) = 316 : dmk2(4) = 3 : hhai(4) = 6496
        dmk(5) = 231 : dmk2(5) = 3 : hhai(5) = 3713
        dmk(6) = 241 : dmk2(6) = 3 : hhai(6) = 17260
        dmk(7) = 216 : dmk2(7) = 2 : hhai(7) = 6395
        dmk(8) = 246 : dmk2(8) = 2 : hhai(8) = 8265
        dmk(9) = 253 : dmk2(9) = 2 : hhai(9) = 1140
        dmk(10) = 263 : dmk2(10) = 2 : hhai(10) = 990
        dmk(11) = 312 : dmk2(11) = 2 : hhai(11) = 8975
        dmk(12) = 314 : dmk2(12) = 2 : hhai(12) = 14205
        dmk(13) = 134 : dmk2(13) = 2 : hhai(13) = 10855
        dmk(14) = 326 : dmk2(14) = 2 : hhai(14) = 2035
        dmk(15) = 352 : dmk2(15) = 2 : hhai(15) = 5560
        dmk(16) = 356 : dmk2(16) = 2 : hhai(16) = 4420
        dmk(17) = 365 : dmk2(17) = 2 : hhai(17) = 1485
        dmk(18) = 465 : dmk2(18) = 2 : hhai(18) = 3945
        dmk(19) = 213 : dmk2(19) = 2 : hhai(19) = 6550
        dmk(20) = 631 : dmk2(20) = 2 : hhai(20) = 12010
        dmk(21) = 236 : dmk2(21) = 2 : hhai(21) = 1525
        dmk(22) = 635 : dmk2(22) = 2 : hhai(22) = 5290
        dmk(23) = 124 : dmk2(23) = 1 : hhai(23) = 7330
        dmk(24) = 346 : dmk2(24) = 1 : hhai(24) = 2330
        dmk(25) = 351 : dmk2(25) = 1 : hhai(25) = 8690
        dmk(26) = 125 : dmk2(26) = 1 : hhai(26) = 2980
        dmk(27) = 261 : dmk2(27) = 1 : hhai(27) = 5100
        dmk(28) = 362 : dmk2(28) = 1 : hhai(28) = 3890
        dmk(29) = 364 : dmk2(29) = 1 : hhai(29) = 1890
        dmk(30) = 235 : dmk2(30) = 1 : hhai(30) = 3720
        dmk(31) = 421 : dmk2(31) = 1 : hhai(31) = 20050
        dmk(32) = 423 : dmk2(32) = 1 : hhai(32) = 3630
        dmk(33) = 431 : dmk2(33) = 1 : hhai(33) = 17650
        dmk(34) = 432 : dmk2(34) = 1 : hhai(34) = 7940
        dmk(35) = 436 : dmk2(35) = 1 : hhai(35) = 20920
        dmk(36) = 452 : dmk2(36) = 1 : hhai(36) = 77020
        ' hhai reaches six digits here, 101220 in row 37, which is wider than any hhai value in
        ' the other two sets.
        dmk(37) = 461 : dmk2(37) = 1 : hhai(37) = 101220
        dmk(38) = 265 : dmk2(38) = 1 : hhai(38) = 17340
        dmk(39) = 512 : dmk2(39) = 1 : hhai(39) = 11720
        dmk(40) = 513 : dmk2(40) = 1 : hhai(40) = 6320
        ' This is the same conversion loop as in the other Subs. It runs to 40 regardless of the
        ' data, so all forty dmk entries must be set before it runs.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
#End Region

End Class
