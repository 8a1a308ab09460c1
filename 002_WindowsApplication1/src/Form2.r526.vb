' Holds three parameterless subroutines that each overwrite the same form-level fields with one
' fixed data set: a single value in kazz, six values in aa(1) through aa(6), and forty parallel
' rows spread across dmk, dmk2 and hhai at indexes 1 to 40. Each routine ends by copying every dmk
' entry into sdmk as text, so the integer and string arrays agree after any call. No routine reads
' or merges earlier contents, so whichever ran last decides what the fields hold. Index 0 of each
' array is never written here.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads the first data set. Within it dmk2 never rises from one row to the next.
    ''' </summary>
    Sub r5261()
        ' kazz takes a single value per data set, here 163; none of the rows below is computed
        ' from it.
        kazz = 163
        ' Only slots 1 to 6 of aa are assigned, so aa needs an upper bound of at least 6 or these
        ' assignments raise IndexOutOfRangeException.
        aa(1) = 28
        aa(2) = 26
        aa(3) = 4
        aa(4) = 7
        aa(5) = 25
        aa(6) = 10


        ' Each row i is spread over three parallel arrays, dmk(i), dmk2(i) and hhai(i), which must
        ' stay aligned by index. Every dmk value in all three sets is a three-digit number made of
        ' distinct digits between 1 and 6, such as 125.
        dmk(1) = 125
        ' dmk2 is non-increasing down the rows of this set (8, 8, 7, ... reaching 1 at row 37), so
        ' the rows are sorted by this column while hhai follows no order.
        dmk2(1) = 8
        hhai(1) = 1956
        dmk(2) = 526
        dmk2(2) = 8
        hhai(2) = 3158
        dmk(3) = 251
        dmk2(3) = 7
        hhai(3) = 4048
        dmk(4) = 521
        dmk2(4) = 7
        hhai(4) = 4130
        dmk(5) = 152
        dmk2(5) = 7
        hhai(5) = 3107
        dmk(6) = 215
        dmk2(6) = 6
        hhai(6) = 2633
        dmk(7) = 516
        dmk2(7) = 6
        hhai(7) = 5175
        dmk(8) = 256
        dmk2(8) = 5
        hhai(8) = 2046
        dmk(9) = 126
        dmk2(9) = 5
        hhai(9) = 4524
        dmk(10) = 135
        dmk2(10) = 4
        hhai(10) = 9392
        dmk(11) = 254
        dmk2(11) = 3
        hhai(11) = 2206
        dmk(12) = 165
        dmk2(12) = 3
        hhai(12) = 11986
        dmk(13) = 425
        dmk2(13) = 3
        hhai(13) = 8770
        dmk(14) = 512
        dmk2(14) = 3
        hhai(14) = 2126
        dmk(15) = 163
        dmk2(15) = 3
        hhai(15) = 18046
        dmk(16) = 164
        dmk2(16) = 3
        hhai(16) = 28873
        dmk(17) = 523
        dmk2(17) = 3
        hhai(17) = 6693
        dmk(18) = 253
        dmk2(18) = 3
        hhai(18) = 5063
        dmk(19) = 542
        dmk2(19) = 3
        hhai(19) = 5713
        dmk(20) = 562
        dmk2(20) = 3
        hhai(20) = 3156
        dmk(21) = 621
        dmk2(21) = 3
        hhai(21) = 5836
        dmk(22) = 635
        dmk2(22) = 3
        hhai(22) = 30486
        dmk(23) = 652
        dmk2(23) = 3
        hhai(23) = 3866
        dmk(24) = 214
        dmk2(24) = 2
        hhai(24) = 2245
        dmk(25) = 156
        dmk2(25) = 2
        hhai(25) = 2570
        dmk(26) = 513
        dmk2(26) = 2
        hhai(26) = 13050
        dmk(27) = 216
        dmk2(27) = 2
        hhai(27) = 4595
        dmk(28) = 231
        dmk2(28) = 2
        hhai(28) = 8600
        dmk(29) = 235
        dmk2(29) = 2
        hhai(29) = 3940
        dmk(30) = 124
        dmk2(30) = 2
        hhai(30) = 5370
        dmk(31) = 134
        dmk2(31) = 2
        hhai(31) = 22830
        dmk(32) = 154
        dmk2(32) = 2
        hhai(32) = 10080
        dmk(33) = 612
        dmk2(33) = 2
        hhai(33) = 6540
        dmk(34) = 213
        dmk2(34) = 2
        hhai(34) = 2375
        dmk(35) = 263
        dmk2(35) = 2
        hhai(35) = 13250
        dmk(36) = 265
        dmk2(36) = 2
        hhai(36) = 3040
        dmk(37) = 346
        dmk2(37) = 1
        hhai(37) = 12530
        dmk(38) = 352
        dmk2(38) = 1
        hhai(38) = 4120
        dmk(39) = 412
        dmk2(39) = 1
        hhai(39) = 13010
        dmk(40) = 246
        dmk2(40) = 1
        hhai(40) = 8320

        ' Rebuilds the text copy once all forty dmk values are set; for row 1 this turns 125 into
        ' "125". Only indexes 1 to 40 are touched, so a longer sdmk keeps whatever it already held
        ' at higher indexes.
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next


    End Sub
    ''' <summary>
    ''' Second data set with the same layout: kazz 528, six aa values and forty rows. Its dmk2
    ''' column falls from 20 to 5, and it reuses many dmk codes from the first set with different
    ''' dmk2 and hhai values; for example, 256 is row 8 in r5261 but row 1 here.
    ''' </summary>
    Sub r5263()
        kazz = 528
        aa(1) = 19
        aa(2) = 34
        aa(3) = 12
        aa(4) = 5
        aa(5) = 23
        aa(6) = 8


        ' A row can be changed in place, but moving a row means moving all three of its
        ' assignments together, or dmk, dmk2 and hhai fall out of step.
        dmk(1) = 256
        dmk2(1) = 20
        hhai(1) = 1999
        dmk(2) = 253
        dmk2(2) = 18
        hhai(2) = 2380
        dmk(3) = 125
        dmk2(3) = 16
        hhai(3) = 3098
        dmk(4) = 562
        dmk2(4) = 16
        hhai(4) = 3583
        dmk(5) = 254
        dmk2(5) = 13
        hhai(5) = 6880
        dmk(6) = 235
        dmk2(6) = 12
        hhai(6) = 2671
        dmk(7) = 251
        dmk2(7) = 12
        hhai(7) = 2453
        dmk(8) = 523
        dmk2(8) = 12
        hhai(8) = 2784
        dmk(9) = 524
        dmk2(9) = 12
        hhai(9) = 7357
        dmk(10) = 215
        dmk2(10) = 12
        hhai(10) = 3204
        dmk(11) = 325
        dmk2(11) = 10
        hhai(11) = 4132
        dmk(12) = 216
        dmk2(12) = 10
        hhai(12) = 5391
        dmk(13) = 213
        dmk2(13) = 10
        hhai(13) = 6833
        dmk(14) = 526
        dmk2(14) = 10
        hhai(14) = 1409
        dmk(15) = 123
        dmk2(15) = 10
        hhai(15) = 2407
        dmk(16) = 245
        dmk2(16) = 9
        hhai(16) = 3997
        dmk(17) = 352
        dmk2(17) = 9
        hhai(17) = 3112
        dmk(18) = 265
        dmk2(18) = 9
        hhai(18) = 6310
        dmk(19) = 563
        dmk2(19) = 9
        hhai(19) = 5335
        dmk(20) = 516
        dmk2(20) = 8
        hhai(20) = 8972
        dmk(21) = 263
        dmk2(21) = 8
        hhai(21) = 6010
        dmk(22) = 236
        dmk2(22) = 8
        hhai(22) = 4455
        dmk(23) = 126
        dmk2(23) = 7
        hhai(23) = 3211
        dmk(24) = 521
        dmk2(24) = 7
        hhai(24) = 3237
        dmk(25) = 132
        dmk2(25) = 7
        hhai(25) = 4602
        dmk(26) = 142
        dmk2(26) = 7
        hhai(26) = 12014
        dmk(27) = 231
        dmk2(27) = 7
        hhai(27) = 12177
        dmk(28) = 536
        dmk2(28) = 7
        hhai(28) = 5175
        dmk(29) = 351
        dmk2(29) = 7
        hhai(29) = 4162
        dmk(30) = 153
        dmk2(30) = 7
        hhai(30) = 8120
        dmk(31) = 234
        dmk2(31) = 6
        hhai(31) = 11471
        dmk(32) = 152
        dmk2(32) = 6
        hhai(32) = 4875
        dmk(33) = 124
        dmk2(33) = 6
        hhai(33) = 5546
        dmk(34) = 513
        dmk2(34) = 6
        hhai(34) = 7051
        dmk(35) = 154
        dmk2(35) = 6
        hhai(35) = 15201
        dmk(36) = 165
        dmk2(36) = 6
        hhai(36) = 17146
        dmk(37) = 652
        dmk2(37) = 6
        hhai(37) = 4998
        dmk(38) = 532
        dmk2(38) = 5
        hhai(38) = 3912
        dmk(39) = 214
        dmk2(39) = 5
        hhai(39) = 12360
        dmk(40) = 542
        dmk2(40) = 5
        hhai(40) = 7952

        ' Same text copy as in r5261; without it, sdmk would still show the codes of the
        ' previously loaded set.
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next


    End Sub
    ''' <summary>
    ''' Third data set, kazz 581. dmk2 starts at 29 in row 1, well above the 16 of row 2, then stays
    ''' non-increasing down to 5 at row 40.
    ''' </summary>
    Sub r5264()
        kazz = 581
        aa(1) = 15
        aa(2) = 32
        aa(3) = 7
        aa(4) = 13
        aa(5) = 25
        aa(6) = 8


        dmk(1) = 256
        dmk2(1) = 29
        hhai(1) = 2026
        dmk(2) = 245
        dmk2(2) = 16
        hhai(2) = 3565
        dmk(3) = 526
        dmk2(3) = 16
        hhai(3) = 1808
        dmk(4) = 251
        dmk2(4) = 15
        hhai(4) = 3204
        dmk(5) = 562
        dmk2(5) = 15
        hhai(5) = 4152
        dmk(6) = 254
        dmk2(6) = 14
        hhai(6) = 3237
        dmk(7) = 253
        dmk2(7) = 14
        hhai(7) = 3053
        dmk(8) = 524
        dmk2(8) = 13
        hhai(8) = 3203
        dmk(9) = 215
        dmk2(9) = 13
        hhai(9) = 2634
        dmk(10) = 512
        dmk2(10) = 13
        hhai(10) = 4346
        dmk(11) = 542
        dmk2(11) = 12
        hhai(11) = 5927
        dmk(12) = 521
        dmk2(12) = 11
        hhai(12) = 4727
        dmk(13) = 246
        dmk2(13) = 10
        hhai(13) = 4988
        dmk(14) = 523
        dmk2(14) = 10
        hhai(14) = 3159
        dmk(15) = 142
        dmk2(15) = 10
        hhai(15) = 7229
        dmk(16) = 124
        dmk2(16) = 9
        hhai(16) = 4452
        dmk(17) = 152
        dmk2(17) = 9
        hhai(17) = 8380
        dmk(18) = 425
        dmk2(18) = 9
        hhai(18) = 4457
        dmk(19) = 214
        dmk2(19) = 9
        hhai(19) = 5992
        dmk(20) = 546
        dmk2(20) = 9
        hhai(20) = 3858
        dmk(21) = 125
        dmk2(21) = 9
        hhai(21) = 4600
        dmk(22) = 264
        dmk2(22) = 8
        hhai(22) = 5237
        dmk(23) = 235
        dmk2(23) = 8
        hhai(23) = 5138
        dmk(24) = 456
        dmk2(24) = 7
        hhai(24) = 4882
        dmk(25) = 265
        dmk2(25) = 7
        hhai(25) = 7755
        dmk(26) = 123
        dmk2(26) = 7
        hhai(26) = 5747
        dmk(27) = 621
        dmk2(27) = 7
        hhai(27) = 18020
        dmk(28) = 625
        dmk2(28) = 7
        hhai(28) = 6675
        dmk(29) = 541
        dmk2(29) = 6
        hhai(29) = 6296
        dmk(30) = 516
        dmk2(30) = 6
        hhai(30) = 5710
        dmk(31) = 231
        dmk2(31) = 6
        hhai(31) = 10576
        dmk(32) = 452
        dmk2(32) = 6
        hhai(32) = 7578
        dmk(33) = 324
        dmk2(33) = 6
        hhai(33) = 13311
        dmk(34) = 416
        dmk2(34) = 6
        hhai(34) = 9810
        dmk(35) = 462
        dmk2(35) = 5
        hhai(35) = 15474
        dmk(36) = 213
        dmk2(36) = 5
        hhai(36) = 4364
        dmk(37) = 261
        dmk2(37) = 5
        hhai(37) = 4750
        dmk(38) = 236
        dmk2(38) = 5
        hhai(38) = 15794
        dmk(39) = 243
        dmk2(39) = 5
        hhai(39) = 7976
        dmk(40) = 154
        dmk2(40) = 5
        hhai(40) = 3166

        ' Final text copy; after this sub returns, sdmk(40) is "154", matching dmk(40).
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next


    End Sub
End Class
