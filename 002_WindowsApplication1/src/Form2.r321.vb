' Loads one of three fixed data sets into the form's shared arrays, one routine per set. Each
' routine sets the scalar kazz, six aa slots whose values add up to 100, and forty rows spread
' over the parallel arrays dmk, dmk2 and hhai, where one index ties the three values of a row
' together. Every routine rewrites the same slots, so the routine called last decides what those
' slots hold, and no reset is needed between calls. Each routine ends by filling sdmk with the
' text of dmk, so sdmk matches dmk only once a routine has returned.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the first data set. Rows are listed so that dmk2 never rises from index 1 to 40: it
    ''' starts at 12 for row 1 and falls to 1 from row 29 on, while hhai follows no order.
    ''' </summary>
    Public Sub r3214()
        kazz = 159
        ' The six aa values sum to 100 here (37+17+30+8+4+4), and the same total holds in the
        ' other two routines.
        aa(1) = 37
        aa(2) = 17
        aa(3) = 30
        aa(4) = 8
        aa(5) = 4
        aa(6) = 4
        ' Each row takes three lines. dmk is a three-digit number made of distinct digits from 1
        ' to 6. dmk2 is the value that sets the row order. hhai is a further value with no
        ' ordering.
        dmk(1) = 132
        dmk2(1) = 12
        hhai(1) = 1327
        dmk(2) = 142
        dmk2(2) = 9
        hhai(2) = 3436
        dmk(3) = 123
        dmk2(3) = 8
        hhai(3) = 1578
        dmk(4) = 213
        dmk2(4) = 8
        hhai(4) = 3000
        dmk(5) = 342
        dmk2(5) = 7
        hhai(5) = 5578
        dmk(6) = 124
        dmk2(6) = 6
        hhai(6) = 3885
        dmk(7) = 314
        dmk2(7) = 6
        hhai(7) = 3996
        dmk(8) = 126
        dmk2(8) = 6
        hhai(8) = 6458
        dmk(9) = 315
        dmk2(9) = 5
        hhai(9) = 11224
        dmk(10) = 341
        dmk2(10) = 5
        hhai(10) = 5548
        dmk(11) = 312
        dmk2(11) = 5
        hhai(11) = 1528
        dmk(12) = 162
        dmk2(12) = 4
        hhai(12) = 23057
        dmk(13) = 136
        dmk2(13) = 4
        hhai(13) = 3800
        dmk(14) = 243
        dmk2(14) = 4
        hhai(14) = 4590
        dmk(15) = 143
        dmk2(15) = 4
        hhai(15) = 1987
        dmk(16) = 432
        dmk2(16) = 3
        hhai(16) = 7963
        dmk(17) = 435
        dmk2(17) = 3
        hhai(17) = 20006
        dmk(18) = 214
        dmk2(18) = 2
        hhai(18) = 1190
        dmk(19) = 215
        dmk2(19) = 2
        hhai(19) = 4260
        dmk(20) = 216
        dmk2(20) = 2
        hhai(20) = 8835
        dmk(21) = 326
        dmk2(21) = 2
        hhai(21) = 1635
        dmk(22) = 235
        dmk2(22) = 2
        hhai(22) = 9260
        dmk(23) = 241
        dmk2(23) = 2
        hhai(23) = 5905
        dmk(24) = 346
        dmk2(24) = 2
        hhai(24) = 3950
        dmk(25) = 431
        dmk2(25) = 2
        hhai(25) = 4910
        dmk(26) = 125
        dmk2(26) = 2
        hhai(26) = 1565
        dmk(27) = 245
        dmk2(27) = 2
        hhai(27) = 5205
        dmk(28) = 463
        dmk2(28) = 2
        hhai(28) = 10105
        dmk(29) = 324
        dmk2(29) = 1
        hhai(29) = 1600
        dmk(30) = 154
        dmk2(30) = 1
        hhai(30) = 27800
        dmk(31) = 135
        dmk2(31) = 1
        hhai(31) = 3490
        dmk(32) = 165
        dmk2(32) = 1
        hhai(32) = 12620
        dmk(33) = 345
        dmk2(33) = 1
        hhai(33) = 10510
        dmk(34) = 265
        dmk2(34) = 1
        hhai(34) = 22710
        dmk(35) = 351
        dmk2(35) = 1
        hhai(35) = 6290
        dmk(36) = 352
        dmk2(36) = 1
        hhai(36) = 16700
        dmk(37) = 354
        dmk2(37) = 1
        hhai(37) = 1520
        dmk(38) = 362
        dmk2(38) = 1
        hhai(38) = 6940
        dmk(39) = 365
        dmk2(39) = 1
        hhai(39) = 16930
        dmk(40) = 423
        dmk2(40) = 1
        hhai(40) = 4780


        ' Runs after all forty dmk values are set, so sdmk(i) holds the decimal text of the new
        ' dmk(i); for example, 132 becomes "132". Index 0 of each array is left as it was.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads the second data set in the same row layout. Here dmk2 falls from 16 to 2 and stays at
    ''' 2 from row 25 to row 40, so no row carries 1. kazz is 209, the largest of the three sets.
    ''' </summary>
    Public Sub r3215()
        kazz = 209
        aa(1) = 40
        aa(2) = 20
        aa(3) = 28
        aa(4) = 3
        aa(5) = 9
        ' aa(6) is written as 0 rather than skipped, so a 4 left by r3214 does not remain. The six
        ' values still add to 100 (40+20+28+3+9+0).
        aa(6) = 0
        dmk(1) = 132
        dmk2(1) = 16
        hhai(1) = 1486
        dmk(2) = 123

        dmk2(2) = 14
        hhai(2) = 1628
        dmk(3) = 231

        dmk2(3) = 10
        hhai(3) = 3698
        dmk(4) = 213

        dmk2(4) = 9
        hhai(4) = 2338
        dmk(5) = 124

        dmk2(5) = 8
        hhai(5) = 2261
        dmk(6) = 312

        dmk2(6) = 8
        hhai(6) = 1816
        dmk(7) = 135

        dmk2(7) = 7
        hhai(7) = 1770
        dmk(8) = 125

        dmk2(8) = 7
        hhai(8) = 2601
        dmk(9) = 143

        dmk2(9) = 6
        hhai(9) = 8791
        dmk(10) = 235

        dmk2(10) = 5
        hhai(10) = 2362
        dmk(11) = 243

        dmk2(11) = 5
        hhai(11) = 18590
        dmk(12) = 145

        dmk2(12) = 5
        hhai(12) = 8944
        dmk(13) = 316

        dmk2(13) = 5
        hhai(13) = 3668
        dmk(14) = 342

        dmk2(14) = 5
        hhai(14) = 8906
        dmk(15) = 325

        dmk2(15) = 4
        hhai(15) = 2265
        dmk(16) = 352

        dmk2(16) = 4
        hhai(16) = 4902
        ' Unlike the first set, this one has rows whose dmk starts with the digit 5 (531, 532,
        ' 521, 513, 523).
        dmk(17) = 531

        dmk2(17) = 4
        hhai(17) = 8125
        dmk(18) = 532

        dmk2(18) = 4
        hhai(18) = 12835
        dmk(19) = 265

        dmk2(19) = 3
        ' hhai is not tied to the row order: row 19 holds 88380 with a dmk2 of only 3, far above
        ' the rows ranked before it.
        hhai(19) = 88380
        dmk(20) = 351

        dmk2(20) = 3
        hhai(20) = 2746
        dmk(21) = 324

        dmk2(21) = 3
        hhai(21) = 13453
        dmk(22) = 521

        dmk2(22) = 3
        hhai(22) = 17746
        dmk(23) = 152

        dmk2(23) = 3
        hhai(23) = 2110
        dmk(24) = 326

        dmk2(24) = 3
        hhai(24) = 7553
        dmk(25) = 315

        dmk2(25) = 2
        hhai(25) = 3115
        dmk(26) = 162

        dmk2(26) = 2
        hhai(26) = 9880
        dmk(27) = 134

        dmk2(27) = 2
        hhai(27) = 1960
        dmk(28) = 215

        dmk2(28) = 2
        hhai(28) = 2945
        dmk(29) = 136

        dmk2(29) = 2
        hhai(29) = 3085
        dmk(30) = 234

        dmk2(30) = 2
        hhai(30) = 1315
        dmk(31) = 345

        dmk2(31) = 2
        hhai(31) = 7490
        dmk(32) = 346

        dmk2(32) = 2
        hhai(32) = 13295
        dmk(33) = 126

        dmk2(33) = 2
        hhai(33) = 4945
        dmk(34) = 142

        dmk2(34) = 2
        hhai(34) = 7205
        dmk(35) = 354

        dmk2(35) = 2
        hhai(35) = 12045

        dmk(36) = 362


        dmk2(36) = 2
        hhai(36) = 13510
        dmk(37) = 365

        dmk2(37) = 2
        hhai(37) = 12895
        dmk(38) = 513

        dmk2(38) = 2
        hhai(38) = 10840
        dmk(39) = 153

        dmk2(39) = 2
        hhai(39) = 4530
        dmk(40) = 523

        dmk2(40) = 2
        hhai(40) = 6910

        ' Uses the same conversion as r3214. It stays inside each routine so that sdmk never lags
        ' behind the set just loaded.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads the third data set. kazz is 97, and dmk2 runs from 7 down to 1, reaching 1 at row 20,
    ''' so half of the forty rows carry 1.
    ''' </summary>
    Public Sub r3216()
        kazz = 97
        aa(1) = 39
        aa(2) = 31
        aa(3) = 19
        aa(4) = 7
        aa(5) = 4
        ' aa(6) is 0 again, and 39+31+19+7+4+0 gives 100.
        aa(6) = 0
        ' Row 1 holds 132 in all three sets. The rows after it differ in both order and content,
        ' so a dmk value's index cannot be reused across sets.
        dmk(1) = 132

        dmk2(1) = 7
        hhai(1) = 2101
        dmk(2) = 213

        dmk2(2) = 6
        hhai(2) = 1503
        dmk(3) = 231

        dmk2(3) = 6
        hhai(3) = 1955
        dmk(4) = 123

        dmk2(4) = 5
        hhai(4) = 1854
        dmk(5) = 124

        dmk2(5) = 5
        hhai(5) = 2594
        dmk(6) = 215

        dmk2(6) = 4
        hhai(6) = 5537
        dmk(7) = 134

        dmk2(7) = 4
        hhai(7) = 3220
        dmk(8) = 316

        dmk2(8) = 4
        hhai(8) = 3087
        dmk(9) = 236

        dmk2(9) = 3
        hhai(9) = 3300
        dmk(10) = 256

        dmk2(10) = 3
        hhai(10) = 26643
        dmk(11) = 126

        dmk2(11) = 3
        hhai(11) = 4906
        dmk(12) = 235

        dmk2(12) = 2
        hhai(12) = 1865
        dmk(13) = 125

        dmk2(13) = 2
        hhai(13) = 4715
        dmk(14) = 152

        dmk2(14) = 2
        hhai(14) = 8020
        dmk(15) = 312

        dmk2(15) = 2
        hhai(15) = 2390
        dmk(16) = 315

        dmk2(16) = 2
        hhai(16) = 3660
        dmk(17) = 162

        dmk2(17) = 2
        hhai(17) = 2880
        dmk(18) = 326

        dmk2(18) = 2
        hhai(18) = 1700
        dmk(19) = 523

        dmk2(19) = 2
        hhai(19) = 5765
        dmk(20) = 234

        dmk2(20) = 1
        hhai(20) = 2360
        dmk(21) = 136

        dmk2(21) = 1
        hhai(21) = 2050
        dmk(22) = 142

        dmk2(22) = 1
        hhai(22) = 1570
        dmk(23) = 241

        dmk2(23) = 1
        hhai(23) = 4010
        dmk(24) = 243

        dmk2(24) = 1
        hhai(24) = 11510
        dmk(25) = 253

        dmk2(25) = 1
        hhai(25) = 7980
        dmk(26) = 163

        dmk2(26) = 1
        hhai(26) = 4850
        dmk(27) = 263

        dmk2(27) = 1
        hhai(27) = 3190
        dmk(28) = 264

        dmk2(28) = 1
        hhai(28) = 14590
        dmk(29) = 164

        dmk2(29) = 1
        hhai(29) = 13420
        dmk(30) = 314

        dmk2(30) = 1
        hhai(30) = 2100
        dmk(31) = 165

        dmk2(31) = 1
        hhai(31) = 6250
        dmk(32) = 143

        dmk2(32) = 1
        hhai(32) = 850
        dmk(33) = 135

        dmk2(33) = 1
        hhai(33) = 1710
        dmk(34) = 341

        dmk2(34) = 1
        hhai(34) = 1780
        dmk(35) = 345

        dmk2(35) = 1
        hhai(35) = 13400
        dmk(36) = 356

        dmk2(36) = 1
        hhai(36) = 14780
        dmk(37) = 361

        dmk2(37) = 1
        hhai(37) = 16300
        dmk(38) = 413

        dmk2(38) = 1
        hhai(38) = 5630
        dmk(39) = 425

        dmk2(39) = 1
        hhai(39) = 5370
        dmk(40) = 426

        dmk2(40) = 1
        hhai(40) = 13360
        ' Converts dmk to sdmk directly after the last row, as the other two routines do.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
End Class
