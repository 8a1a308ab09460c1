' Loads one of three fixed data sets into shared form fields, choosing the set by which of the
' three routines is called. Each routine writes the scalar kazz, the six slots aa(1) to aa(6), and
' forty rows held side by side in the parallel arrays dmk, dmk2 and hhai at the same index. It
' then rebuilds sdmk as the text form of each dmk code. All three write the same fields, so the
' last routine called decides the data; indices 0 and above 40 are never touched, and each array
' needs an upper bound of at least 40 (aa at least 6).
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the shared fields with the first data set, overwriting whatever an earlier call to any
    ''' of the three routines left there.
    ''' </summary>
    Sub r1263()
        ' Only aa indices 1 to 6 are written, so code reading aa(0) gets whatever was there
        ' before. Here aa adds up to 101, which does not equal kazz (120), so neither value is
        ' derived from the other.
        kazz = 120 : aa(1) = 67 : aa(2) = 12 : aa(3) = 8 : aa(4) = 4 : aa(5) = 2 : aa(6) = 8
        ' Row i is the triple dmk(i), dmk2(i), hhai(i), and the three must stay aligned when rows
        ' are added or moved. Rows are listed in non-increasing order of dmk2 (13, 12, 9 ... down
        ' to 1). Within a tie they are not sorted by dmk or hhai.
        dmk(1) = 136 : dmk2(1) = 13 : hhai(1) = 1954
        dmk(2) = 123 : dmk2(2) = 12 : hhai(2) = 879
        dmk(3) = 124 : dmk2(3) = 9 : hhai(3) = 2513
        dmk(4) = 126 : dmk2(4) = 8 : hhai(4) = 1061
        dmk(5) = 132 : dmk2(5) = 6 : hhai(5) = 1491
        dmk(6) = 162 : dmk2(6) = 5 : hhai(6) = 1976
        dmk(7) = 163 : dmk2(7) = 5 : hhai(7) = 4056
        dmk(8) = 125 : dmk2(8) = 4 : hhai(8) = 2745
        dmk(9) = 142 : dmk2(9) = 4 : hhai(9) = 2812
        dmk(10) = 214 : dmk2(10) = 4 : hhai(10) = 3317
        dmk(11) = 164 : dmk2(11) = 3 : hhai(11) = 2563
        dmk(12) = 213 : dmk2(12) = 3 : hhai(12) = 2230
        dmk(13) = 146 : dmk2(13) = 3 : hhai(13) = 4663
        dmk(14) = 216 : dmk2(14) = 3 : hhai(14) = 2603
        dmk(15) = 165 : dmk2(15) = 2 : hhai(15) = 6925
        dmk(16) = 143 : dmk2(16) = 2 : hhai(16) = 2055
        dmk(17) = 326 : dmk2(17) = 2 : hhai(17) = 17210
        dmk(18) = 346 : dmk2(18) = 2 : hhai(18) = 15720
        dmk(19) = 352 : dmk2(19) = 2 : hhai(19) = 14945
        dmk(20) = 451 : dmk2(20) = 2 : hhai(20) = 8555
        dmk(21) = 613 : dmk2(21) = 2 : hhai(21) = 4595
        dmk(22) = 624 : dmk2(22) = 2 : hhai(22) = 19025
        dmk(23) = 645 : dmk2(23) = 2 : hhai(23) = 23175
        dmk(24) = 241 : dmk2(24) = 1 : hhai(24) = 7810
        dmk(25) = 312 : dmk2(25) = 1 : hhai(25) = 2420
        dmk(26) = 316 : dmk2(26) = 1 : hhai(26) = 4960
        dmk(27) = 154 : dmk2(27) = 1 : hhai(27) = 3710
        dmk(28) = 342 : dmk2(28) = 1 : hhai(28) = 14540
        dmk(29) = 134 : dmk2(29) = 1 : hhai(29) = 820
        dmk(30) = 135 : dmk2(30) = 1 : hhai(30) = 940
        dmk(31) = 413 : dmk2(31) = 1 : hhai(31) = 3420
        dmk(32) = 416 : dmk2(32) = 1 : hhai(32) = 30830
        dmk(33) = 431 : dmk2(33) = 1 : hhai(33) = 40910
        dmk(34) = 215 : dmk2(34) = 1 : hhai(34) = 3810
        dmk(35) = 512 : dmk2(35) = 1 : hhai(35) = 3360
        dmk(36) = 542 : dmk2(36) = 1 : hhai(36) = 5830
        dmk(37) = 612 : dmk2(37) = 1 : hhai(37) = 1070
        dmk(38) = 152 : dmk2(38) = 1 : hhai(38) = 1640
        dmk(39) = 231 : dmk2(39) = 1 : hhai(39) = 7080
        dmk(40) = 641 : dmk2(40) = 1 : hhai(40) = 10130

        ' Runs after all forty dmk values are set so that sdmk(i) matches dmk(i), for example
        ' dmk(1) = 136 gives sdmk(1) = "136". Changing a dmk value without rerunning this loop
        ' would leave the two arrays out of step.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Second data set, with the same layout and the same forty-row count. Every index from 1 to 40
    ''' is written, so no row from a previously loaded set survives.
    ''' </summary>
    Sub r1264()
        kazz = 148 : aa(1) = 68 : aa(2) = 11 : aa(3) = 3 : aa(4) = 9 : aa(5) = 5 : aa(6) = 4
        ' Row positions do not keep their codes across sets. Code 123 is row 1 with dmk2 13 here,
        ' but row 2 with dmk2 12 in r1263. To match the same code between sets, search dmk or sdmk
        ' rather than using the index.
        dmk(1) = 123 : dmk2(1) = 13 : hhai(1) = 1288
        dmk(2) = 124 : dmk2(2) = 11 : hhai(2) = 1230
        dmk(3) = 126 : dmk2(3) = 11 : hhai(3) = 942
        dmk(4) = 142 : dmk2(4) = 10 : hhai(4) = 1526
        dmk(5) = 134 : dmk2(5) = 6 : hhai(5) = 4248
        dmk(6) = 146 : dmk2(6) = 6 : hhai(6) = 1953
        dmk(7) = 136 : dmk2(7) = 5 : hhai(7) = 4016
        dmk(8) = 125 : dmk2(8) = 4 : hhai(8) = 1070
        dmk(9) = 143 : dmk2(9) = 4 : hhai(9) = 2525
        dmk(10) = 132 : dmk2(10) = 4 : hhai(10) = 2415
        dmk(11) = 162 : dmk2(11) = 4 : hhai(11) = 3127
        dmk(12) = 163 : dmk2(12) = 4 : hhai(12) = 8267
        dmk(13) = 165 : dmk2(13) = 4 : hhai(13) = 3530
        dmk(14) = 164 : dmk2(14) = 3 : hhai(14) = 5160
        dmk(15) = 135 : dmk2(15) = 3 : hhai(15) = 4676
        dmk(16) = 214 : dmk2(16) = 3 : hhai(16) = 4883
        dmk(17) = 216 : dmk2(17) = 3 : hhai(17) = 4703
        dmk(18) = 261 : dmk2(18) = 3 : hhai(18) = 5743
        dmk(19) = 513 : dmk2(19) = 3 : hhai(19) = 28760
        dmk(20) = 152 : dmk2(20) = 2 : hhai(20) = 2195
        dmk(21) = 145 : dmk2(21) = 2 : hhai(21) = 2200
        dmk(22) = 241 : dmk2(22) = 2 : hhai(22) = 2270
        dmk(23) = 154 : dmk2(23) = 2 : hhai(23) = 6105
        dmk(24) = 413 : dmk2(24) = 2 : hhai(24) = 12350
        dmk(25) = 415 : dmk2(25) = 2 : hhai(25) = 4415
        dmk(26) = 431 : dmk2(26) = 2 : hhai(26) = 24800
        dmk(27) = 156 : dmk2(27) = 2 : hhai(27) = 5200
        dmk(28) = 236 : dmk2(28) = 1 : hhai(28) = 11980
        dmk(29) = 263 : dmk2(29) = 1 : hhai(29) = 11290
        dmk(30) = 312 : dmk2(30) = 1 : hhai(30) = 6530
        dmk(31) = 314 : dmk2(31) = 1 : hhai(31) = 16440
        dmk(32) = 325 : dmk2(32) = 1 : hhai(32) = 38600
        dmk(33) = 345 : dmk2(33) = 1 : hhai(33) = 23800
        dmk(34) = 362 : dmk2(34) = 1 : hhai(34) = 3100
        dmk(35) = 153 : dmk2(35) = 1 : hhai(35) = 4250
        dmk(36) = 243 : dmk2(36) = 1 : hhai(36) = 26800
        dmk(37) = 416 : dmk2(37) = 1 : hhai(37) = 3900
        dmk(38) = 423 : dmk2(38) = 1 : hhai(38) = 10210
        dmk(39) = 251 : dmk2(39) = 1 : hhai(39) = 2560
        dmk(40) = 436 : dmk2(40) = 1 : hhai(40) = 28650

        ' Keeps sdmk in step with the dmk values written just above, the same as in the other two
        ' routines.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Third data set, in the same forty-row layout and again fully overwriting the shared fields.
    ''' </summary>
    Sub r1265()
        kazz = 105 : aa(1) = 44 : aa(2) = 20 : aa(3) = 13 : aa(4) = 8 : aa(5) = 11 : aa(6) = 4
        ' The highest dmk2 here is only 6, so ties are long: eleven rows share 2 and sixteen share
        ' 1. Their order within each tie is just the order written.
        dmk(1) = 124 : dmk2(1) = 6 : hhai(1) = 2041
        dmk(2) = 123 : dmk2(2) = 6 : hhai(2) = 1098
        dmk(3) = 126 : dmk2(3) = 5 : hhai(3) = 1004
        dmk(4) = 153 : dmk2(4) = 5 : hhai(4) = 3622
        dmk(5) = 152 : dmk2(5) = 4 : hhai(5) = 3137
        dmk(6) = 362 : dmk2(6) = 4 : hhai(6) = 9252
        dmk(7) = 156 : dmk2(7) = 3 : hhai(7) = 2486
        dmk(8) = 165 : dmk2(8) = 3 : hhai(8) = 1800
        dmk(9) = 215 : dmk2(9) = 3 : hhai(9) = 3313
        dmk(10) = 231 : dmk2(10) = 3 : hhai(10) = 9766
        dmk(11) = 236 : dmk2(11) = 3 : hhai(11) = 1630
        dmk(12) = 125 : dmk2(12) = 3 : hhai(12) = 1080
        dmk(13) = 451 : dmk2(13) = 3 : hhai(13) = 17623
        dmk(14) = 136 : dmk2(14) = 2 : hhai(14) = 1530
        dmk(15) = 214 : dmk2(15) = 2 : hhai(15) = 2325
        dmk(16) = 251 : dmk2(16) = 2 : hhai(16) = 11080
        dmk(17) = 312 : dmk2(17) = 2 : hhai(17) = 2560
        dmk(18) = 351 : dmk2(18) = 2 : hhai(18) = 11690
        dmk(19) = 132 : dmk2(19) = 2 : hhai(19) = 3935
        dmk(20) = 216 : dmk2(20) = 2 : hhai(20) = 2695
        dmk(21) = 452 : dmk2(21) = 2 : hhai(21) = 50010
        dmk(22) = 463 : dmk2(22) = 2 : hhai(22) = 3450
        dmk(23) = 516 : dmk2(23) = 2 : hhai(23) = 14305
        dmk(24) = 563 : dmk2(24) = 2 : hhai(24) = 3420
        dmk(25) = 164 : dmk2(25) = 1 : hhai(25) = 5360
        dmk(26) = 254 : dmk2(26) = 1 : hhai(26) = 15710
        dmk(27) = 256 : dmk2(27) = 1 : hhai(27) = 1590
        dmk(28) = 261 : dmk2(28) = 1 : hhai(28) = 28110
        dmk(29) = 265 : dmk2(29) = 1 : hhai(29) = 4620
        dmk(30) = 142 : dmk2(30) = 1 : hhai(30) = 1180
        dmk(31) = 315 : dmk2(31) = 1 : hhai(31) = 1320
        dmk(32) = 316 : dmk2(32) = 1 : hhai(32) = 3020
        dmk(33) = 325 : dmk2(33) = 1 : hhai(33) = 3980
        dmk(34) = 346 : dmk2(34) = 1 : hhai(34) = 31320
        dmk(35) = 213 : dmk2(35) = 1 : hhai(35) = 8530
        dmk(36) = 354 : dmk2(36) = 1 : hhai(36) = 520
        dmk(37) = 145 : dmk2(37) = 1 : hhai(37) = 2720
        dmk(38) = 421 : dmk2(38) = 1 : hhai(38) = 10560
        dmk(39) = 154 : dmk2(39) = 1 : hhai(39) = 2170
        dmk(40) = 146 : dmk2(40) = 1 : hhai(40) = 5290

        ' Same conversion step. It must stay the last step so sdmk reflects this set rather than
        ' the one loaded before it.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

End Class
