Imports System.Data.OleDb
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Runtime.InteropServices.Marshal
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one setting. Each loader rewrites kazz, aa(1) to aa(6) and slots 1 to 40 of every row
    ''' array, so calling another loader replaces the previous setting with nothing left over.
    ''' </summary>
    Sub r4321()
        ' kazz is set with the rest of this setting. With 352 here, the forty counts below total
        ' 275, so the rows cover less than kazz and cannot be read as a full breakdown of it.
        kazz = 352
        ' One value for each starting position 1 to 6. Here they sum to 98 rather than to kazz, so
        ' they are not raw counts of races.
        aa(1) = 24 : aa(2) = 21 : aa(3) = 21 : aa(4) = 26 : aa(5) = 4 : aa(6) = 2
        ' Each row holds a finishing order as three distinct position digits, its count and its
        ' average payout. Rows are in non-increasing count order, so slot 1 is always the most
        ' frequent order.
        dmk(1) = 342 : dmk2(1) = 14 : hhai(1) = 2886
        ' Slots 2 and 3 tie at 13, yet 143 comes before 142. Rows with equal counts are therefore
        ' not in digit order, and a search for a given order cannot rely on that order.
        dmk(2) = 143 : dmk2(2) = 13 : hhai(2) = 2336
        dmk(3) = 142 : dmk2(3) = 13 : hhai(3) = 2300
        dmk(4) = 243 : dmk2(4) = 12 : hhai(4) = 3919
        dmk(5) = 423 : dmk2(5) = 12 : hhai(5) = 2480
        dmk(6) = 132 : dmk2(6) = 11 : hhai(6) = 2029
        dmk(7) = 123 : dmk2(7) = 10 : hhai(7) = 3692
        dmk(8) = 124 : dmk2(8) = 10 : hhai(8) = 3904
        dmk(9) = 412 : dmk2(9) = 10 : hhai(9) = 4275
        dmk(10) = 413 : dmk2(10) = 10 : hhai(10) = 2497
        dmk(11) = 214 : dmk2(11) = 10 : hhai(11) = 3842
        dmk(12) = 234 : dmk2(12) = 9 : hhai(12) = 1943
        dmk(13) = 213 : dmk2(13) = 9 : hhai(13) = 2766
        dmk(14) = 312 : dmk2(14) = 9 : hhai(14) = 7556
        dmk(15) = 324 : dmk2(15) = 9 : hhai(15) = 3043
        dmk(16) = 314 : dmk2(16) = 8 : hhai(16) = 2803
        dmk(17) = 432 : dmk2(17) = 8 : hhai(17) = 3272
        dmk(18) = 452 : dmk2(18) = 7 : hhai(18) = 9694
        dmk(19) = 431 : dmk2(19) = 6 : hhai(19) = 2701
        dmk(20) = 134 : dmk2(20) = 6 : hhai(20) = 2408
        dmk(21) = 241 : dmk2(21) = 6 : hhai(21) = 2455
        dmk(22) = 345 : dmk2(22) = 5 : hhai(22) = 4340
        dmk(23) = 421 : dmk2(23) = 5 : hhai(23) = 5054
        dmk(24) = 215 : dmk2(24) = 5 : hhai(24) = 12986
        dmk(25) = 125 : dmk2(25) = 4 : hhai(25) = 15905
        dmk(26) = 235 : dmk2(26) = 4 : hhai(26) = 20985
        dmk(27) = 425 : dmk2(27) = 4 : hhai(27) = 13372
        dmk(28) = 426 : dmk2(28) = 4 : hhai(28) = 9075
        dmk(29) = 245 : dmk2(29) = 4 : hhai(29) = 8257
        dmk(30) = 341 : dmk2(30) = 4 : hhai(30) = 3592
        dmk(31) = 435 : dmk2(31) = 4 : hhai(31) = 6905
        dmk(32) = 415 : dmk2(32) = 4 : hhai(32) = 4990
        dmk(33) = 456 : dmk2(33) = 4 : hhai(33) = 4022
        ' The largest hhai in this setting, 35732, sits on a count-4 row, so the rows are ranked
        ' by count alone and not by hhai.
        dmk(34) = 521 : dmk2(34) = 4 : hhai(34) = 35732
        dmk(35) = 251 : dmk2(35) = 3 : hhai(35) = 24533
        dmk(36) = 356 : dmk2(36) = 3 : hhai(36) = 10240
        dmk(37) = 145 : dmk2(37) = 3 : hhai(37) = 3846
        dmk(38) = 236 : dmk2(38) = 3 : hhai(38) = 12026
        dmk(39) = 163 : dmk2(39) = 3 : hhai(39) = 26886
        dmk(40) = 416 : dmk2(40) = 3 : hhai(40) = 3330
        ' i serves only the copy loop. That loop fills sdmk for exactly the slots 1 to 40 written
        ' above, so no loader here touches a slot past 40.
        Dim i As Integer
        ' dmk already holds text, so each sdmk entry gets the same three digits, for example "342"
        ' for slot 1.
        For i = 1 To 40
            ' The copy must run after all forty assignments, because sdmk mirrors dmk only as it
            ' stands when the loop runs. Changing a dmk slot afterwards leaves sdmk with the old
            ' text.
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads a second setting in the same layout as r4321: kazz of 206, aa values that sum to 100,
    ''' and forty rows whose counts fall from 10 to 2 and total 163, so 43 of kazz lie outside the
    ''' kept rows.
    ''' </summary>
    Sub r4325()
        kazz = 206
        aa(1) = 20 : aa(2) = 17 : aa(3) = 22 : aa(4) = 33 : aa(5) = 6 : aa(6) = 2
        ' Slot 1 is the only order with a count of 10. Slots 2 to 8 all tie at 6, so only slot 1
        ' stands strictly ahead of the rest.
        dmk(1) = 432 : dmk2(1) = 10 : hhai(1) = 2165
        dmk(2) = 234 : dmk2(2) = 6 : hhai(2) = 2033
        dmk(3) = 342 : dmk2(3) = 6 : hhai(3) = 2458
        dmk(4) = 425 : dmk2(4) = 6 : hhai(4) = 3085
        dmk(5) = 431 : dmk2(5) = 6 : hhai(5) = 3488
        dmk(6) = 123 : dmk2(6) = 6 : hhai(6) = 5375
        dmk(7) = 435 : dmk2(7) = 6 : hhai(7) = 14605
        dmk(8) = 456 : dmk2(8) = 6 : hhai(8) = 6638
        dmk(9) = 412 : dmk2(9) = 5 : hhai(9) = 1970
        dmk(10) = 423 : dmk2(10) = 5 : hhai(10) = 3170
        dmk(11) = 143 : dmk2(11) = 5 : hhai(11) = 3878
        dmk(12) = 134 : dmk2(12) = 5 : hhai(12) = 10056
        dmk(13) = 341 : dmk2(13) = 5 : hhai(13) = 3544
        dmk(14) = 135 : dmk2(14) = 5 : hhai(14) = 7184
        dmk(15) = 346 : dmk2(15) = 5 : hhai(15) = 4822
        dmk(16) = 132 : dmk2(16) = 4 : hhai(16) = 7042
        dmk(17) = 243 : dmk2(17) = 4 : hhai(17) = 3660
        dmk(18) = 312 : dmk2(18) = 4 : hhai(18) = 16415
        dmk(19) = 413 : dmk2(19) = 4 : hhai(19) = 2467
        dmk(20) = 436 : dmk2(20) = 4 : hhai(20) = 4720
        dmk(21) = 213 : dmk2(21) = 4 : hhai(21) = 9147
        ' A count-3 row carries the largest hhai of this setting, 45796, so a high hhai does not
        ' mark a frequent order.
        dmk(22) = 365 : dmk2(22) = 3 : hhai(22) = 45796
        dmk(23) = 154 : dmk2(23) = 3 : hhai(23) = 5053
        dmk(24) = 142 : dmk2(24) = 3 : hhai(24) = 4576
        dmk(25) = 421 : dmk2(25) = 3 : hhai(25) = 3910
        dmk(26) = 324 : dmk2(26) = 3 : hhai(26) = 6503
        dmk(27) = 214 : dmk2(27) = 3 : hhai(27) = 3800
        dmk(28) = 125 : dmk2(28) = 3 : hhai(28) = 6636
        dmk(29) = 345 : dmk2(29) = 3 : hhai(29) = 2543
        dmk(30) = 241 : dmk2(30) = 3 : hhai(30) = 4170
        dmk(31) = 352 : dmk2(31) = 3 : hhai(31) = 13693
        dmk(32) = 451 : dmk2(32) = 3 : hhai(32) = 6106
        dmk(33) = 354 : dmk2(33) = 3 : hhai(33) = 4860
        dmk(34) = 523 : dmk2(34) = 3 : hhai(34) = 10150
        dmk(35) = 546 : dmk2(35) = 3 : hhai(35) = 41076
        ' The last five rows drop to a count of 2, the lowest here. Unlike r4326, this setting has
        ' no row with a zero count.
        dmk(36) = 426 : dmk2(36) = 2 : hhai(36) = 9295
        dmk(37) = 356 : dmk2(37) = 2 : hhai(37) = 15325
        dmk(38) = 362 : dmk2(38) = 2 : hhai(38) = 8815
        dmk(39) = 246 : dmk2(39) = 2 : hhai(39) = 7375
        dmk(40) = 254 : dmk2(40) = 2 : hhai(40) = 5645
        Dim i As Integer
        ' This is the same copy as in r4321. It runs last so that each sdmk slot matches the dmk
        ' value just written.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads a third setting with a much smaller kazz of 49. Counts fall from 4 to 0, and 25 of the
    ''' 40 rows rest on a single occurrence, so each of those counts moves by a whole unit with any
    ''' change in the data.
    ''' </summary>
    Sub r4326()
        kazz = 49

        ' aa totals 99 here, while r4321 gives 98 and r4325 gives 100. Code that treats aa as
        ' shares cannot take them as exact percentages and must use their own sum.
        aa(1) = 14 : aa(2) = 20 : aa(3) = 24 : aa(4) = 27 : aa(5) = 10 : aa(6) = 4

        ' Only the forty most frequent orders are kept, so their counts need not add up to kazz.
        ' Here they total 48 against 49.
        dmk(1) = 241 : dmk2(1) = 4 : hhai(1) = 6540
        dmk(2) = 426 : dmk2(2) = 3 : hhai(2) = 2803
        dmk(3) = 234 : dmk2(3) = 2 : hhai(3) = 1720
        ' Slots 3 to 10 all tie at a count of 2, while their hhai values range from 1720 to 13695.
        ' Equal counts say nothing about how close the hhai values are.
        dmk(4) = 123 : dmk2(4) = 2 : hhai(4) = 13695
        dmk(5) = 312 : dmk2(5) = 2 : hhai(5) = 4185
        dmk(6) = 324 : dmk2(6) = 2 : hhai(6) = 3405
        dmk(7) = 342 : dmk2(7) = 2 : hhai(7) = 2110
        dmk(8) = 425 : dmk2(8) = 2 : hhai(8) = 4175
        dmk(9) = 134 : dmk2(9) = 2 : hhai(9) = 2885
        dmk(10) = 436 : dmk2(10) = 2 : hhai(10) = 6235
        dmk(11) = 263 : dmk2(11) = 1 : hhai(11) = 6250
        dmk(12) = 154 : dmk2(12) = 1 : hhai(12) = 16130
        dmk(13) = 315 : dmk2(13) = 1 : hhai(13) = 15300
        dmk(14) = 231 : dmk2(14) = 1 : hhai(14) = 1880
        dmk(15) = 325 : dmk2(15) = 1 : hhai(15) = 6880
        dmk(16) = 132 : dmk2(16) = 1 : hhai(16) = 2260
        dmk(17) = 346 : dmk2(17) = 1 : hhai(17) = 2380
        dmk(18) = 361 : dmk2(18) = 1 : hhai(18) = 24210
        dmk(19) = 364 : dmk2(19) = 1 : hhai(19) = 3620
        dmk(20) = 412 : dmk2(20) = 1 : hhai(20) = 2180
        dmk(21) = 415 : dmk2(21) = 1 : hhai(21) = 6850
        ' An hhai of 660 at slot 22 is the smallest across the three settings, well below the
        ' lowest in r4321 (1943) and r4325 (1970).
        dmk(22) = 146 : dmk2(22) = 1 : hhai(22) = 660
        dmk(23) = 243 : dmk2(23) = 1 : hhai(23) = 1560
        dmk(24) = 431 : dmk2(24) = 1 : hhai(24) = 10630
        dmk(25) = 432 : dmk2(25) = 1 : hhai(25) = 4980
        dmk(26) = 435 : dmk2(26) = 1 : hhai(26) = 2260
        dmk(27) = 245 : dmk2(27) = 1 : hhai(27) = 9700
        dmk(28) = 452 : dmk2(28) = 1 : hhai(28) = 5870
        dmk(29) = 513 : dmk2(29) = 1 : hhai(29) = 3590
        dmk(30) = 534 : dmk2(30) = 1 : hhai(30) = 2760
        dmk(31) = 543 : dmk2(31) = 1 : hhai(31) = 2520
        dmk(32) = 563 : dmk2(32) = 1 : hhai(32) = 3330
        dmk(33) = 564 : dmk2(33) = 1 : hhai(33) = 5170
        dmk(34) = 613 : dmk2(34) = 1 : hhai(34) = 16170
        dmk(35) = 642 : dmk2(35) = 1 : hhai(35) = 5680
        ' Slots 36 to 40 carry a count of zero, so code reading these rows cannot assume every
        ' count is at least one.
        dmk(36) = 256 : dmk2(36) = 0 : hhai(36) = 5555
        dmk(37) = 261 : dmk2(37) = 0 : hhai(37) = 5555
        dmk(38) = 145 : dmk2(38) = 0 : hhai(38) = 5555
        dmk(39) = 264 : dmk2(39) = 0 : hhai(39) = 8888
        dmk(40) = 265 : dmk2(40) = 0 : hhai(40) = 5555
        ' The copy runs over all forty slots, zero-count rows included. After any of the three
        ' loaders, sdmk therefore holds forty entries taken from the rows just loaded.
        Dim i As Integer
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
End Class
