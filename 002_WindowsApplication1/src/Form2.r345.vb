Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each loader overwrites kazz, aa(1) to aa(6) and rows 1 to 40 of every array. The loader
    ''' called last decides what the form holds, and no row from an earlier call survives.
    ''' </summary>
    Sub r3451()
        ' No loader writes index 0 of aa, dmk, dmk2, hhai or sdmk. Every loader fills from index
        ' 1, so whatever sits at index 0 is left as it was before the call, and code that reads
        ' the arrays from index 0 would see a value no loader set.
        kazz = 263 : aa(1) = 28 : aa(2) = 6 : aa(3) = 36 : aa(4) = 17 : aa(5) = 11 : aa(6) = 1

        ' Rows are ranked by dmk2, highest first, and tied rows keep the listed order. hhai is not
        ' sorted. Each code uses three different digits from 1 to 6, and digit order counts, so
        ' 314 and 134 are separate rows.
        dmk(1) = 314 : dmk2(1) = 16 : hhai(1) = 1729
        dmk(2) = 345 : dmk2(2) = 12 : hhai(2) = 1322
        dmk(3) = 354 : dmk2(3) = 10 : hhai(3) = 3233
        dmk(4) = 134 : dmk2(4) = 9 : hhai(4) = 1945
        dmk(5) = 315 : dmk2(5) = 8 : hhai(5) = 2515
        ' Rows 5 to 9 all have dmk2 = 8. Nothing but their place in the list puts 315 before 341,
        ' 143, 135 and 435, so moving one of these lines changes the ranked order that the form
        ' shows.
        dmk(6) = 341 : dmk2(6) = 8 : hhai(6) = 1468
        dmk(7) = 143 : dmk2(7) = 8 : hhai(7) = 3075
        dmk(8) = 135 : dmk2(8) = 8 : hhai(8) = 1697
        dmk(9) = 435 : dmk2(9) = 8 : hhai(9) = 2381
        dmk(10) = 145 : dmk2(10) = 6 : hhai(10) = 2720
        dmk(11) = 312 : dmk2(11) = 6 : hhai(11) = 3633
        dmk(12) = 142 : dmk2(12) = 6 : hhai(12) = 5026
        dmk(13) = 132 : dmk2(13) = 6 : hhai(13) = 2626
        dmk(14) = 453 : dmk2(14) = 6 : hhai(14) = 4180
        dmk(15) = 213 : dmk2(15) = 5 : hhai(15) = 6430
        dmk(16) = 356 : dmk2(16) = 5 : hhai(16) = 4840
        dmk(17) = 415 : dmk2(17) = 5 : hhai(17) = 4386
        dmk(18) = 342 : dmk2(18) = 5 : hhai(18) = 3806
        ' The largest hhai in this loader, 18752, sits at row 19 in the middle of the list.
        ' Neither the first row nor the last row gives the highest or lowest hhai.
        dmk(19) = 125 : dmk2(19) = 5 : hhai(19) = 18752
        dmk(20) = 425 : dmk2(20) = 4 : hhai(20) = 12265
        dmk(21) = 431 : dmk2(21) = 4 : hhai(21) = 5087
        dmk(22) = 432 : dmk2(22) = 4 : hhai(22) = 5880
        dmk(23) = 124 : dmk2(23) = 4 : hhai(23) = 3715
        dmk(24) = 123 : dmk2(24) = 4 : hhai(24) = 6955
        dmk(25) = 532 : dmk2(25) = 4 : hhai(25) = 9935
        dmk(26) = 146 : dmk2(26) = 3 : hhai(26) = 7196
        dmk(27) = 153 : dmk2(27) = 3 : hhai(27) = 4150
        dmk(28) = 346 : dmk2(28) = 3 : hhai(28) = 1936
        dmk(29) = 351 : dmk2(29) = 3 : hhai(29) = 4703
        dmk(30) = 154 : dmk2(30) = 3 : hhai(30) = 6366
        dmk(31) = 451 : dmk2(31) = 3 : hhai(31) = 11176
        dmk(32) = 136 : dmk2(32) = 3 : hhai(32) = 9833
        dmk(33) = 514 : dmk2(33) = 3 : hhai(33) = 7126
        dmk(34) = 524 : dmk2(34) = 3 : hhai(34) = 9590
        dmk(35) = 531 : dmk2(35) = 3 : hhai(35) = 5386
        dmk(36) = 365 : dmk2(36) = 3 : hhai(36) = 11866
        dmk(37) = 152 : dmk2(37) = 2 : hhai(37) = 11845
        dmk(38) = 214 : dmk2(38) = 2 : hhai(38) = 16360
        dmk(39) = 324 : dmk2(39) = 2 : hhai(39) = 5355
        ' Rows 37 to 40 tie at dmk2 = 2, the lowest count in this loader. Row 40 is the last row
        ' written, so any code ranked below 325 is not held at all.
        dmk(40) = 325 : dmk2(40) = 2 : hhai(40) = 7630

        ' sdmk gets the same text as dmk for rows 1 to 40, e.g. "314" for row 1. Changing the row
        ' count means changing this bound in every loader.
        For I = 1 To 40 Step 1
            ' Every code is three digits from 1 to 6, so each sdmk entry is exactly three
            ' characters with no leading zero. For example, row 25 holds 532 and gets "532".
            sdmk(I) = dmk(I).ToString
        Next

    End Sub

    ''' <summary>
    ''' Uses the same layout as r3451 with different values. A code can sit on a different row in
    ''' each loader: 314 is row 1 in r3451, row 17 here and row 14 in r3456. A row number therefore
    ''' names a different code depending on which loader ran last.
    ''' </summary>
    Sub r3452()
        ' aa values may repeat; here aa(5) and aa(6) are both 2.
        kazz = 86 : aa(1) = 21 : aa(2) = 8 : aa(3) = 35 : aa(4) = 31 : aa(5) = 2 : aa(6) = 2
        ' In this loader dmk2 runs only from 6 down to 1. Rows 24 to 40 all tie at 1, so for those
        ' 17 rows the written order is the whole ranking.
        dmk(1) = 435 : dmk2(1) = 6 : hhai(1) = 2520
        dmk(2) = 134 : dmk2(2) = 4 : hhai(2) = 3627
        dmk(3) = 342 : dmk2(3) = 4 : hhai(3) = 1887
        dmk(4) = 345 : dmk2(4) = 4 : hhai(4) = 792
        dmk(5) = 132 : dmk2(5) = 4 : hhai(5) = 3505
        dmk(6) = 324 : dmk2(6) = 3 : hhai(6) = 6243
        dmk(7) = 325 : dmk2(7) = 3 : hhai(7) = 3250
        dmk(8) = 143 : dmk2(8) = 3 : hhai(8) = 3440
        dmk(9) = 234 : dmk2(9) = 3 : hhai(9) = 5543
        dmk(10) = 415 : dmk2(10) = 3 : hhai(10) = 11630
        dmk(11) = 312 : dmk2(11) = 3 : hhai(11) = 5106
        dmk(12) = 436 : dmk2(12) = 3 : hhai(12) = 6606
        dmk(13) = 142 : dmk2(13) = 2 : hhai(13) = 3460
        dmk(14) = 136 : dmk2(14) = 2 : hhai(14) = 5095
        dmk(15) = 346 : dmk2(15) = 2 : hhai(15) = 4775
        dmk(16) = 352 : dmk2(16) = 2 : hhai(16) = 8185
        dmk(17) = 314 : dmk2(17) = 2 : hhai(17) = 2455
        dmk(18) = 416 : dmk2(18) = 2 : hhai(18) = 13510
        dmk(19) = 421 : dmk2(19) = 2 : hhai(19) = 8210
        dmk(20) = 145 : dmk2(20) = 2 : hhai(20) = 24645
        dmk(21) = 214 : dmk2(21) = 2 : hhai(21) = 13190
        dmk(22) = 453 : dmk2(22) = 2 : hhai(22) = 3800
        dmk(23) = 542 : dmk2(23) = 2 : hhai(23) = 14635
        dmk(24) = 361 : dmk2(24) = 1 : hhai(24) = 3030
        dmk(25) = 365 : dmk2(25) = 1 : hhai(25) = 9090
        dmk(26) = 412 : dmk2(26) = 1 : hhai(26) = 2440
        ' Row 27 has the largest hhai here, 26590, but one of the lowest dmk2 values, 1. A row's
        ' hhai says nothing about its place in the dmk2 ranking.
        dmk(27) = 326 : dmk2(27) = 1 : hhai(27) = 26590
        dmk(28) = 236 : dmk2(28) = 1 : hhai(28) = 15310
        dmk(29) = 315 : dmk2(29) = 1 : hhai(29) = 2860
        dmk(30) = 423 : dmk2(30) = 1 : hhai(30) = 3830
        dmk(31) = 426 : dmk2(31) = 1 : hhai(31) = 9220
        dmk(32) = 432 : dmk2(32) = 1 : hhai(32) = 1270
        dmk(33) = 241 : dmk2(33) = 1 : hhai(33) = 4340
        dmk(34) = 125 : dmk2(34) = 1 : hhai(34) = 3070
        dmk(35) = 451 : dmk2(35) = 1 : hhai(35) = 1710
        dmk(36) = 452 : dmk2(36) = 1 : hhai(36) = 10010
        dmk(37) = 354 : dmk2(37) = 1 : hhai(37) = 750
        dmk(38) = 456 : dmk2(38) = 1 : hhai(38) = 20460
        dmk(39) = 462 : dmk2(39) = 1 : hhai(39) = 8680
        dmk(40) = 465 : dmk2(40) = 1 : hhai(40) = 5990

        ' This loop has to follow the 40 row assignments. If it ran first, sdmk would copy the
        ' codes that the previous loader left in dmk, and sdmk would disagree with dmk on every
        ' row whose code changed.
        For I = 1 To 40 Step 1
            sdmk(I) = dmk(I).ToString
        Next

    End Sub

    ''' <summary>
    ''' Gives the largest kazz of the three loaders, 570, and the widest dmk2 range, 21 down to 5.
    ''' Each code again uses three different digits from 1 to 6, with no code repeated within the
    ''' loader.
    ''' </summary>
    Sub r3456()
        kazz = 570 : aa(1) = 17 : aa(2) = 11 : aa(3) = 35 : aa(4) = 21 : aa(5) = 10 : aa(6) = 6
        ' Counts here reach 21, so dmk2 holds two-digit text. Comparing it as strings would put
        ' "9" above "21", so any ordering by dmk2 must convert it to numbers first.
        dmk(1) = 345 : dmk2(1) = 21 : hhai(1) = 1706
        dmk(2) = 346 : dmk2(2) = 18 : hhai(2) = 2578
        dmk(3) = 351 : dmk2(3) = 15 : hhai(3) = 4125
        ' Rows 4 and 5 both have dmk2 = 14. 324 comes before 315 only because it is listed first.
        ' Rows 6 to 8 likewise tie at 13.
        dmk(4) = 324 : dmk2(4) = 14 : hhai(4) = 3583
        dmk(5) = 315 : dmk2(5) = 14 : hhai(5) = 3758
        dmk(6) = 134 : dmk2(6) = 13 : hhai(6) = 2792
        dmk(7) = 354 : dmk2(7) = 13 : hhai(7) = 2029
        dmk(8) = 356 : dmk2(8) = 13 : hhai(8) = 2530
        dmk(9) = 435 : dmk2(9) = 12 : hhai(9) = 3335
        dmk(10) = 123 : dmk2(10) = 11 : hhai(10) = 4661
        dmk(11) = 453 : dmk2(11) = 11 : hhai(11) = 7521
        dmk(12) = 465 : dmk2(12) = 11 : hhai(12) = 4833
        dmk(13) = 234 : dmk2(13) = 10 : hhai(13) = 10171
        dmk(14) = 314 : dmk2(14) = 10 : hhai(14) = 4442
        dmk(15) = 136 : dmk2(15) = 10 : hhai(15) = 6067
        dmk(16) = 316 : dmk2(16) = 9 : hhai(16) = 4514
        dmk(17) = 325 : dmk2(17) = 9 : hhai(17) = 8218
        dmk(18) = 341 : dmk2(18) = 9 : hhai(18) = 1623
        dmk(19) = 456 : dmk2(19) = 9 : hhai(19) = 6037
        dmk(20) = 342 : dmk2(20) = 9 : hhai(20) = 3317
        dmk(21) = 436 : dmk2(21) = 8 : hhai(21) = 4495
        dmk(22) = 364 : dmk2(22) = 8 : hhai(22) = 6065
        dmk(23) = 365 : dmk2(23) = 8 : hhai(23) = 3212
        dmk(24) = 352 : dmk2(24) = 8 : hhai(24) = 5067
        dmk(25) = 153 : dmk2(25) = 7 : hhai(25) = 3281
        dmk(26) = 126 : dmk2(26) = 7 : hhai(26) = 6744
        dmk(27) = 412 : dmk2(27) = 7 : hhai(27) = 11564
        dmk(28) = 461 : dmk2(28) = 7 : hhai(28) = 17810
        dmk(29) = 463 : dmk2(29) = 7 : hhai(29) = 8800
        dmk(30) = 142 : dmk2(30) = 7 : hhai(30) = 7005
        dmk(31) = 215 : dmk2(31) = 6 : hhai(31) = 18941
        dmk(32) = 361 : dmk2(32) = 6 : hhai(32) = 9511
        dmk(33) = 413 : dmk2(33) = 6 : hhai(33) = 4948
        dmk(34) = 415 : dmk2(34) = 6 : hhai(34) = 6780
        dmk(35) = 423 : dmk2(35) = 6 : hhai(35) = 7516
        dmk(36) = 152 : dmk2(36) = 6 : hhai(36) = 12706
        dmk(37) = 534 : dmk2(37) = 6 : hhai(37) = 4495
        dmk(38) = 132 : dmk2(38) = 5 : hhai(38) = 4094
        dmk(39) = 425 : dmk2(39) = 5 : hhai(39) = 11240
        ' No row in this loader has a dmk2 below 5, while r3452 goes down to 1. The lowest count
        ' that still makes the 40 rows is set by the data of each loader, not by a shared
        ' threshold.
        dmk(40) = 326 : dmk2(40) = 5 : hhai(40) = 8176

        For I = 1 To 40 Step 1
            ' This is the same copy as in the other loaders. For example, row 13 holds 234 and
            ' gets "234". After this loop, sdmk and dmk agree on rows 1 to 40 for r3456's data.
            sdmk(I) = dmk(I).ToString
        Next

    End Sub

End Class
