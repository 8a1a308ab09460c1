' Loads one of three fixed data sets into form-level arrays that the rest of the partial class
' shares. Each routine sets a single value in kazz and six values in aa(1..6). It then fills forty
' parallel rows in dmk, dmk2 and hhai at indices 1 to 40 and finishes with a string copy of each
' dmk value in sdmk. All three routines write exactly the same slots, so whichever ran last
' decides what later code reads, and none of them touches index 0 or anything past 40. The arrays
' must already have upper bounds of at least 6 and 40, or the first out-of-range assignment
' throws.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each numbered routine follows the same pattern, so a new data set can be added by copying
    ''' one and filling every one of the forty rows; leaving a row out would let the values from the
    ''' previously loaded set survive at that index.
    ''' </summary>
    Sub r1623()

        ' kazz is a single scalar overwritten on each load and is not computed from the rows in
        ' this code.
        kazz = 188
        ' The six aa values are not normalized to a fixed total across the routines: they add up
        ' to 100 here, 99 in r1624 and 101 in r1625.
        aa(1) = 52 : aa(2) = 13 : aa(3) = 12 : aa(4) = 6 : aa(5) = 6 : aa(6) = 11
        ' Rows are listed so that dmk2 never increases from index 1 to 40, here from 16 down to 2;
        ' within equal dmk2 values the rows follow neither dmk nor hhai order, so code that needs
        ' those sorted must sort them itself.
        dmk(1) = 123 : dmk2(1) = 16 : hhai(1) = 1531
        dmk(2) = 162 : dmk2(2) = 9 : hhai(2) = 1390
        dmk(3) = 124 : dmk2(3) = 7 : hhai(3) = 2065
        dmk(4) = 153 : dmk2(4) = 6 : hhai(4) = 7325
        dmk(5) = 163 : dmk2(5) = 6 : hhai(5) = 2150
        dmk(6) = 145 : dmk2(6) = 5 : hhai(6) = 4018
        dmk(7) = 152 : dmk2(7) = 5 : hhai(7) = 6800
        dmk(8) = 132 : dmk2(8) = 5 : hhai(8) = 2180
        dmk(9) = 135 : dmk2(9) = 5 : hhai(9) = 3032
        dmk(10) = 136 : dmk2(10) = 5 : hhai(10) = 1278
        dmk(11) = 216 : dmk2(11) = 5 : hhai(11) = 3036
        dmk(12) = 126 : dmk2(12) = 4 : hhai(12) = 1052
        dmk(13) = 125 : dmk2(13) = 4 : hhai(13) = 1085
        dmk(14) = 143 : dmk2(14) = 4 : hhai(14) = 4402
        dmk(15) = 361 : dmk2(15) = 4 : hhai(15) = 8202
        dmk(16) = 164 : dmk2(16) = 3 : hhai(16) = 1883
        dmk(17) = 165 : dmk2(17) = 3 : hhai(17) = 1790
        dmk(18) = 134 : dmk2(18) = 3 : hhai(18) = 2146
        dmk(19) = 231 : dmk2(19) = 3 : hhai(19) = 8750
        dmk(20) = 243 : dmk2(20) = 3 : hhai(20) = 25680
        dmk(21) = 312 : dmk2(21) = 3 : hhai(21) = 6196
        dmk(22) = 314 : dmk2(22) = 3 : hhai(22) = 4310
        dmk(23) = 316 : dmk2(23) = 3 : hhai(23) = 5913
        dmk(24) = 156 : dmk2(24) = 3 : hhai(24) = 2890
        dmk(25) = 561 : dmk2(25) = 3 : hhai(25) = 5320
        dmk(26) = 612 : dmk2(26) = 3 : hhai(26) = 2653
        dmk(27) = 621 : dmk2(27) = 3 : hhai(27) = 7660
        dmk(28) = 315 : dmk2(28) = 2 : hhai(28) = 4210
        dmk(29) = 146 : dmk2(29) = 2 : hhai(29) = 1850
        dmk(30) = 241 : dmk2(30) = 2 : hhai(30) = 10235
        dmk(31) = 412 : dmk2(31) = 2 : hhai(31) = 4720
        dmk(32) = 413 : dmk2(32) = 2 : hhai(32) = 28375
        dmk(33) = 416 : dmk2(33) = 2 : hhai(33) = 8565
        dmk(34) = 465 : dmk2(34) = 2 : hhai(34) = 47065
        dmk(35) = 512 : dmk2(35) = 2 : hhai(35) = 6710
        dmk(36) = 516 : dmk2(36) = 2 : hhai(36) = 30975
        dmk(37) = 213 : dmk2(37) = 2 : hhai(37) = 2120
        dmk(38) = 214 : dmk2(38) = 2 : hhai(38) = 6780
        dmk(39) = 613 : dmk2(39) = 2 : hhai(39) = 8950
        dmk(40) = 142 : dmk2(40) = 2 : hhai(40) = 1950

        ' The string copy is rebuilt from dmk after every load so sdmk matches the current set;
        ' for example dmk(3) = 124 becomes "124", and since every dmk value here has three digits,
        ' each string has three characters.
        For I = 1 To 40
            sdmk(I) = dmk(I).ToString
        Next

    End Sub
    ''' <summary>
    ''' Same layout as r1623, but its dmk2 column falls from 15 down to 1, reaching 1 in the last
    ''' four rows, while the other two sets stop at 2.
    ''' </summary>
    Sub r1624()

        kazz = 201
        aa(1) = 62 : aa(2) = 8 : aa(3) = 4 : aa(4) = 10 : aa(5) = 5 : aa(6) = 10
        dmk(1) = 126 : dmk2(1) = 15 : hhai(1) = 962
        dmk(2) = 142 : dmk2(2) = 13 : hhai(2) = 2174
        dmk(3) = 124 : dmk2(3) = 11 : hhai(3) = 1422
        dmk(4) = 125 : dmk2(4) = 11 : hhai(4) = 3461
        dmk(5) = 146 : dmk2(5) = 8 : hhai(5) = 2465
        dmk(6) = 162 : dmk2(6) = 8 : hhai(6) = 2176
        dmk(7) = 164 : dmk2(7) = 8 : hhai(7) = 2112
        dmk(8) = 136 : dmk2(8) = 7 : hhai(8) = 2427
        dmk(9) = 145 : dmk2(9) = 6 : hhai(9) = 2195
        dmk(10) = 123 : dmk2(10) = 6 : hhai(10) = 2453
        dmk(11) = 132 : dmk2(11) = 5 : hhai(11) = 2418
        dmk(12) = 163 : dmk2(12) = 5 : hhai(12) = 3602
        dmk(13) = 143 : dmk2(13) = 5 : hhai(13) = 3024
        dmk(14) = 153 : dmk2(14) = 4 : hhai(14) = 6485
        dmk(15) = 134 : dmk2(15) = 4 : hhai(15) = 1440
        dmk(16) = 416 : dmk2(16) = 4 : hhai(16) = 4760
        dmk(17) = 614 : dmk2(17) = 4 : hhai(17) = 9060
        dmk(18) = 213 : dmk2(18) = 3 : hhai(18) = 5823
        dmk(19) = 412 : dmk2(19) = 3 : hhai(19) = 8603
        dmk(20) = 415 : dmk2(20) = 3 : hhai(20) = 6066
        dmk(21) = 152 : dmk2(21) = 3 : hhai(21) = 2096
        dmk(22) = 421 : dmk2(22) = 3 : hhai(22) = 11536
        dmk(23) = 514 : dmk2(23) = 3 : hhai(23) = 11476
        dmk(24) = 612 : dmk2(24) = 3 : hhai(24) = 2850
        dmk(25) = 165 : dmk2(25) = 3 : hhai(25) = 3116
        dmk(26) = 645 : dmk2(26) = 3 : hhai(26) = 23833
        dmk(27) = 462 : dmk2(27) = 2 : hhai(27) = 11490
        dmk(28) = 156 : dmk2(28) = 2 : hhai(28) = 5690
        dmk(29) = 526 : dmk2(29) = 2 : hhai(29) = 12400
        dmk(30) = 542 : dmk2(30) = 2 : hhai(30) = 36140
        dmk(31) = 562 : dmk2(31) = 2 : hhai(31) = 16305
        dmk(32) = 216 : dmk2(32) = 2 : hhai(32) = 3880
        dmk(33) = 246 : dmk2(33) = 2 : hhai(33) = 31930
        dmk(34) = 623 : dmk2(34) = 2 : hhai(34) = 11230
        dmk(35) = 631 : dmk2(35) = 2 : hhai(35) = 19690
        dmk(36) = 316 : dmk2(36) = 2 : hhai(36) = 10970
        dmk(37) = 354 : dmk2(37) = 1 : hhai(37) = 9430
        dmk(38) = 362 : dmk2(38) = 1 : hhai(38) = 26920
        dmk(39) = 154 : dmk2(39) = 1 : hhai(39) = 4020
        dmk(40) = 234 : dmk2(40) = 1 : hhai(40) = 46130

        ' This loop has to stay after all dmk assignments; moved earlier, sdmk would hold the
        ' previous set's values for any row set below it.
        For I = 1 To 40
            sdmk(I) = dmk(I).ToString
        Next
    End Sub
    ''' <summary>
    ''' Holds the largest counts of the three sets: kazz is 281 and dmk2 starts at 19, ending at 2
    ''' like r1623.
    ''' </summary>
    Sub r1625()

        kazz = 281

        aa(1) = 55 : aa(2) = 14 : aa(3) = 5 : aa(4) = 10 : aa(5) = 9 : aa(6) = 8
        ' The same dmk value can sit at different indices across sets, such as 126 at index 12 in
        ' r1623 but index 1 here, so callers must look a value up within the current load rather
        ' than assume a fixed position.
        dmk(1) = 126 : dmk2(1) = 19 : hhai(1) = 1104
        dmk(2) = 162 : dmk2(2) = 15 : hhai(2) = 2301
        dmk(3) = 123 : dmk2(3) = 14 : hhai(3) = 2078
        dmk(4) = 125 : dmk2(4) = 13 : hhai(4) = 1553
        dmk(5) = 135 : dmk2(5) = 11 : hhai(5) = 3925
        dmk(6) = 156 : dmk2(6) = 9 : hhai(6) = 2148
        dmk(7) = 163 : dmk2(7) = 9 : hhai(7) = 2835
        dmk(8) = 165 : dmk2(8) = 9 : hhai(8) = 3823
        dmk(9) = 215 : dmk2(9) = 9 : hhai(9) = 4433
        dmk(10) = 142 : dmk2(10) = 8 : hhai(10) = 3333
        dmk(11) = 124 : dmk2(11) = 8 : hhai(11) = 1408
        dmk(12) = 132 : dmk2(12) = 7 : hhai(12) = 2780
        dmk(13) = 153 : dmk2(13) = 6 : hhai(13) = 3691
        dmk(14) = 152 : dmk2(14) = 6 : hhai(14) = 1856
        dmk(15) = 146 : dmk2(15) = 5 : hhai(15) = 2136
        dmk(16) = 213 : dmk2(16) = 5 : hhai(16) = 4822
        dmk(17) = 214 : dmk2(17) = 5 : hhai(17) = 9300
        dmk(18) = 134 : dmk2(18) = 5 : hhai(18) = 3020
        dmk(19) = 512 : dmk2(19) = 5 : hhai(19) = 6812
        dmk(20) = 261 : dmk2(20) = 4 : hhai(20) = 13457
        dmk(21) = 136 : dmk2(21) = 4 : hhai(21) = 3880
        dmk(22) = 612 : dmk2(22) = 4 : hhai(22) = 3535
        dmk(23) = 614 : dmk2(23) = 4 : hhai(23) = 4460
        dmk(24) = 615 : dmk2(24) = 4 : hhai(24) = 4680
        dmk(25) = 416 : dmk2(25) = 3 : hhai(25) = 13860
        dmk(26) = 465 : dmk2(26) = 3 : hhai(26) = 27756
        dmk(27) = 241 : dmk2(27) = 3 : hhai(27) = 5510
        dmk(28) = 513 : dmk2(28) = 3 : hhai(28) = 15830
        dmk(29) = 514 : dmk2(29) = 3 : hhai(29) = 7406
        dmk(30) = 164 : dmk2(30) = 3 : hhai(30) = 6360
        dmk(31) = 412 : dmk2(31) = 3 : hhai(31) = 4713
        dmk(32) = 415 : dmk2(32) = 3 : hhai(32) = 14920
        dmk(33) = 235 : dmk2(33) = 2 : hhai(33) = 10155
        dmk(34) = 143 : dmk2(34) = 2 : hhai(34) = 9430
        dmk(35) = 421 : dmk2(35) = 2 : hhai(35) = 5430
        dmk(36) = 451 : dmk2(36) = 2 : hhai(36) = 14255
        dmk(37) = 452 : dmk2(37) = 2 : hhai(37) = 42235
        dmk(38) = 462 : dmk2(38) = 2 : hhai(38) = 31310
        dmk(39) = 251 : dmk2(39) = 2 : hhai(39) = 7420
        dmk(40) = 154 : dmk2(40) = 2 : hhai(40) = 1735

        For I = 1 To 40
            sdmk(I) = dmk(I).ToString
        Next
    End Sub
End Class
