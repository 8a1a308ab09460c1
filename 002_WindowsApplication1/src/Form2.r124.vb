' Loads one of three fixed data tables into fields that the rest of Form2 shares. Each of r1243,
' r1245 and r1246 sets kazz, aa(1) to aa(6), and the parallel arrays dmk, dmk2 and hhai at indexes
' 1 to 40, where one index is one row. Each method then refreshes sdmk with the text form of each
' dmk entry. Every call overwrites all of these slots, so the table loaded last is the one in
' effect, and no row from an earlier table is left behind. Index 0 of each array is never written.
Partial Public Class Form2
    Inherits Form

    ''' <summary>
    ''' Loads the first table, with kazz = 530. Its six aa values sum to 101 (57+15+10+14+3+2).
    ''' </summary>
    Sub r1243()
        kazz = 530
        ' Only aa(1) to aa(6) are set, so aa needs an upper bound of at least 6 or this line range
        ' throws IndexOutOfRangeException.
        aa(1) = 57
        aa(2) = 15
        aa(3) = 10
        aa(4) = 14
        aa(5) = 3
        aa(6) = 2
        ' Rows are listed in non-increasing dmk2 order, from 49 down to 3. Tied rows, such as 12
        ' to 14 which all have 9, stay in the order written. dmk, dmk2 and hhai must each reach
        ' index 40.
        dmk(1) = 123 : dmk2(1) = 49 : hhai(1) = 1005
        dmk(2) = 124 : dmk2(2) = 41 : hhai(2) = 757
        dmk(3) = 142 : dmk2(3) = 33 : hhai(3) = 1304
        dmk(4) = 134 : dmk2(4) = 29 : hhai(4) = 1995
        dmk(5) = 125 : dmk2(5) = 24 : hhai(5) = 1743
        dmk(6) = 132 : dmk2(6) = 23 : hhai(6) = 1699
        dmk(7) = 214 : dmk2(7) = 18 : hhai(7) = 2397
        dmk(8) = 145 : dmk2(8) = 16 : hhai(8) = 3176
        dmk(9) = 143 : dmk2(9) = 16 : hhai(9) = 2006
        dmk(10) = 213 : dmk2(10) = 11 : hhai(10) = 3309
        dmk(11) = 153 : dmk2(11) = 10 : hhai(11) = 5811
        dmk(12) = 152 : dmk2(12) = 9 : hhai(12) = 7942
        dmk(13) = 126 : dmk2(13) = 9 : hhai(13) = 2100
        dmk(14) = 314 : dmk2(14) = 9 : hhai(14) = 8201
        dmk(15) = 135 : dmk2(15) = 8 : hhai(15) = 2952
        dmk(16) = 146 : dmk2(16) = 8 : hhai(16) = 3135
        dmk(17) = 215 : dmk2(17) = 8 : hhai(17) = 4118
        dmk(18) = 154 : dmk2(18) = 8 : hhai(18) = 8412
        dmk(19) = 412 : dmk2(19) = 8 : hhai(19) = 2780
        dmk(20) = 421 : dmk2(20) = 8 : hhai(20) = 5383
        dmk(21) = 413 : dmk2(21) = 7 : hhai(21) = 3718
        dmk(22) = 451 : dmk2(22) = 7 : hhai(22) = 14768
        dmk(23) = 235 : dmk2(23) = 6 : hhai(23) = 7928
        dmk(24) = 241 : dmk2(24) = 6 : hhai(24) = 4620
        dmk(25) = 415 : dmk2(25) = 6 : hhai(25) = 9556
        dmk(26) = 312 : dmk2(26) = 6 : hhai(26) = 3821
        dmk(27) = 431 : dmk2(27) = 6 : hhai(27) = 8475
        dmk(28) = 162 : dmk2(28) = 6 : hhai(28) = 5395
        dmk(29) = 231 : dmk2(29) = 5 : hhai(29) = 6506
        ' At 35524, this hhai value is above the Short limit of 32767, so hhai needs a wider
        ' integer type.
        dmk(30) = 453 : dmk2(30) = 5 : hhai(30) = 35524
        dmk(31) = 512 : dmk2(31) = 5 : hhai(31) = 10576
        dmk(32) = 345 : dmk2(32) = 4 : hhai(32) = 17287
        dmk(33) = 351 : dmk2(33) = 4 : hhai(33) = 27195
        dmk(34) = 216 : dmk2(34) = 4 : hhai(34) = 6157
        dmk(35) = 251 : dmk2(35) = 4 : hhai(35) = 20652
        dmk(36) = 462 : dmk2(36) = 4 : hhai(36) = 15327
        dmk(37) = 342 : dmk2(37) = 4 : hhai(37) = 14677
        dmk(38) = 315 : dmk2(38) = 3 : hhai(38) = 6886
        dmk(39) = 432 : dmk2(39) = 3 : hhai(39) = 31466
        dmk(40) = 435 : dmk2(40) = 3 : hhai(40) = 16230
        ' Runs only after all 40 dmk slots are filled, so each sdmk(i) matches its row. For
        ' example, dmk(1) = 123 gives sdmk(1) = "123".
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads the second table, with kazz = 349. Its aa values sum to 100 (59+13+7+13+6+2), and it
    ''' fills the same 40 row slots as r1243.
    ''' </summary>
    Sub r1245()
        kazz = 349
        aa(1) = 59
        aa(2) = 13
        aa(3) = 7
        aa(4) = 13
        aa(5) = 6
        aa(6) = 2

        ' This table also runs in non-increasing dmk2 order, from 30 down to 2. Some dmk codes,
        ' such as 124 and 123, appear here at different ranks than in r1243.
        dmk(1) = 124 : dmk2(1) = 30 : hhai(1) = 919
        dmk(2) = 123 : dmk2(2) = 28 : hhai(2) = 1426
        dmk(3) = 125 : dmk2(3) = 22 : hhai(3) = 1348
        dmk(4) = 126 : dmk2(4) = 17 : hhai(4) = 2500
        dmk(5) = 142 : dmk2(5) = 17 : hhai(5) = 1188
        dmk(6) = 132 : dmk2(6) = 16 : hhai(6) = 3468
        dmk(7) = 154 : dmk2(7) = 12 : hhai(7) = 3125
        dmk(8) = 152 : dmk2(8) = 11 : hhai(8) = 3568
        dmk(9) = 215 : dmk2(9) = 11 : hhai(9) = 3090
        dmk(10) = 143 : dmk2(10) = 10 : hhai(10) = 1676
        dmk(11) = 146 : dmk2(11) = 8 : hhai(11) = 6105
        dmk(12) = 214 : dmk2(12) = 8 : hhai(12) = 2002
        dmk(13) = 145 : dmk2(13) = 8 : hhai(13) = 1495
        dmk(14) = 134 : dmk2(14) = 7 : hhai(14) = 1454
        dmk(15) = 412 : dmk2(15) = 6 : hhai(15) = 3105
        dmk(16) = 415 : dmk2(16) = 6 : hhai(16) = 2151
        dmk(17) = 213 : dmk2(17) = 5 : hhai(17) = 5614
        dmk(18) = 421 : dmk2(18) = 5 : hhai(18) = 3852
        dmk(19) = 452 : dmk2(19) = 5 : hhai(19) = 14858
        dmk(20) = 413 : dmk2(20) = 4 : hhai(20) = 3687
        dmk(21) = 216 : dmk2(21) = 4 : hhai(21) = 9417
        dmk(22) = 314 : dmk2(22) = 4 : hhai(22) = 4787
        dmk(23) = 156 : dmk2(23) = 4 : hhai(23) = 9072
        dmk(24) = 312 : dmk2(24) = 3 : hhai(24) = 11813
        dmk(25) = 136 : dmk2(25) = 3 : hhai(25) = 8086
        dmk(26) = 315 : dmk2(26) = 3 : hhai(26) = 7286
        dmk(27) = 135 : dmk2(27) = 3 : hhai(27) = 3773
        dmk(28) = 162 : dmk2(28) = 3 : hhai(28) = 4976
        dmk(29) = 163 : dmk2(29) = 3 : hhai(29) = 8570
        dmk(30) = 416 : dmk2(30) = 3 : hhai(30) = 8280
        dmk(31) = 231 : dmk2(31) = 3 : hhai(31) = 9390
        dmk(32) = 425 : dmk2(32) = 3 : hhai(32) = 6313
        dmk(33) = 253 : dmk2(33) = 3 : hhai(33) = 15746
        dmk(34) = 453 : dmk2(34) = 3 : hhai(34) = 14750
        dmk(35) = 461 : dmk2(35) = 3 : hhai(35) = 17416
        dmk(36) = 514 : dmk2(36) = 3 : hhai(36) = 6780
        dmk(37) = 541 : dmk2(37) = 3 : hhai(37) = 14530
        dmk(38) = 254 : dmk2(38) = 2 : hhai(38) = 5900
        dmk(39) = 316 : dmk2(39) = 2 : hhai(39) = 18400
        dmk(40) = 345 : dmk2(40) = 2 : hhai(40) = 20435

        ' Rebuilds sdmk for this table. Without it, sdmk would still hold the previous table's
        ' codes even though dmk has changed.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next

    End Sub
    ''' <summary>
    ''' Loads the third table, with kazz = 172. Its aa values sum to 100 (66+15+2+12+1+4).
    ''' </summary>
    Sub r1246()
        kazz = 172
        ' Puts several aa assignments on each line. It sets the same six slots as the other two
        ' loaders.
        aa(1) = 66 : aa(2) = 15 : aa(3) = 2 : aa(4) = 12
        aa(5) = 1 : aa(6) = 4
        dmk(1) = 124 : dmk2(1) = 21 : hhai(1) = 902
        dmk(2) = 123 : dmk2(2) = 13 : hhai(2) = 1425
        dmk(3) = 126 : dmk2(3) = 12 : hhai(3) = 1127
        dmk(4) = 142 : dmk2(4) = 12 : hhai(4) = 1247
        dmk(5) = 162 : dmk2(5) = 8 : hhai(5) = 2956
        dmk(6) = 421 : dmk2(6) = 7 : hhai(6) = 5941
        dmk(7) = 132 : dmk2(7) = 6 : hhai(7) = 1691
        dmk(8) = 214 : dmk2(8) = 6 : hhai(8) = 3163
        dmk(9) = 146 : dmk2(9) = 6 : hhai(9) = 4116
        dmk(10) = 125 : dmk2(10) = 5 : hhai(10) = 1636
        dmk(11) = 145 : dmk2(11) = 5 : hhai(11) = 1678
        dmk(12) = 215 : dmk2(12) = 4 : hhai(12) = 6780
        dmk(13) = 412 : dmk2(13) = 4 : hhai(13) = 2405
        dmk(14) = 143 : dmk2(14) = 4 : hhai(14) = 1900
        dmk(15) = 164 : dmk2(15) = 3 : hhai(15) = 3533
        dmk(16) = 136 : dmk2(16) = 3 : hhai(16) = 3736
        dmk(17) = 152 : dmk2(17) = 3 : hhai(17) = 6356
        dmk(18) = 135 : dmk2(18) = 3 : hhai(18) = 7410
        dmk(19) = 413 : dmk2(19) = 3 : hhai(19) = 10006
        dmk(20) = 163 : dmk2(20) = 3 : hhai(20) = 4116
        dmk(21) = 216 : dmk2(21) = 2 : hhai(21) = 6000
        dmk(22) = 231 : dmk2(22) = 2 : hhai(22) = 10885
        dmk(23) = 234 : dmk2(23) = 2 : hhai(23) = 10630
        dmk(24) = 241 : dmk2(24) = 2 : hhai(24) = 3825
        dmk(25) = 264 : dmk2(25) = 2 : hhai(25) = 5095
        dmk(26) = 314 : dmk2(26) = 2 : hhai(26) = 7545
        dmk(27) = 165 : dmk2(27) = 2 : hhai(27) = 4630
        dmk(28) = 154 : dmk2(28) = 2 : hhai(28) = 4255
        dmk(29) = 134 : dmk2(29) = 2 : hhai(29) = 1665
        dmk(30) = 425 : dmk2(30) = 2 : hhai(30) = 8415
        dmk(31) = 614 : dmk2(31) = 2 : hhai(31) = 9710
        ' 132070 is the largest hhai value in any of the three tables.
        dmk(32) = 625 : dmk2(32) = 2 : hhai(32) = 132070
        ' From here on, dmk2 is 1, the lowest count in any table. Rows 33 to 40 tie and keep their
        ' written order.
        dmk(33) = 156 : dmk2(33) = 1 : hhai(33) = 4150
        dmk(34) = 354 : dmk2(34) = 1 : hhai(34) = 33940
        dmk(35) = 243 : dmk2(35) = 1 : hhai(35) = 10190
        dmk(36) = 256 : dmk2(36) = 1 : hhai(36) = 56320
        dmk(37) = 415 : dmk2(37) = 1 : hhai(37) = 4660
        dmk(38) = 263 : dmk2(38) = 1 : hhai(38) = 15020
        dmk(39) = 236 : dmk2(39) = 1 : hhai(39) = 118970
        dmk(40) = 451 : dmk2(40) = 1 : hhai(40) = 3240
        ' Same refresh as in the other loaders. It covers exactly indexes 1 to 40, matching the
        ' rows filled above.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

End Class
