' Loads one of three fixed data sets into fields the form shares, one set per Sub. Each set writes
' kazz, aa(1) to aa(6), and 40 parallel rows in dmk, dmk2 and hhai at indexes 1 to 40. The Sub
' that ran last decides what those fields hold, because each Sub writes every one of these slots.
' Each Sub then rebuilds sdmk(1) to sdmk(40) as text copies of dmk, so sdmk matches the set just
' loaded. Index 0 of every array is never written here.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the first data set. Every array written here must accept index 40, and aa must accept
    ''' index 6. Otherwise an IndexOutOfRangeException stops the Sub partway, leaving new rows mixed
    ''' with the previous set and sdmk not refreshed.
    ''' </summary>
    Sub r1324()
        kazz = 588
        aa(1) = 56
        aa(2) = 15
        aa(3) = 14
        aa(4) = 7
        aa(5) = 5
        aa(6) = 3
        ' Row k is split across three arrays: dmk(k), dmk2(k) and hhai(k) belong together, so
        ' editing or moving a row means changing all three. Each dmk value here is a three-digit
        ' number whose digits are distinct and between 1 and 6, such as 123 or 461.
        dmk(1) = 123
        dmk2(1) = 53
        hhai(1) = 1080

        dmk(2) = 132
        dmk2(2) = 42
        hhai(2) = 1146

        dmk(3) = 124
        dmk2(3) = 39
        hhai(3) = 1383

        dmk(4) = 134
        dmk2(4) = 28
        hhai(4) = 1172

        dmk(5) = 143
        dmk2(5) = 24
        hhai(5) = 2080

        dmk(6) = 142
        dmk2(6) = 20
        hhai(6) = 2518

        dmk(7) = 136
        dmk2(7) = 20
        hhai(7) = 2401

        dmk(8) = 125
        dmk2(8) = 18
        hhai(8) = 3147

        ' dmk is not in numeric order. Here 125 at row 8 is followed by 213 at row 9 and 145 at
        ' row 10, because the row order follows dmk2 alone. dmk2 never rises from one row to the
        ' next, falling from 53 at row 1 to 4 at row 40.
        dmk(9) = 213
        dmk2(9) = 18
        hhai(9) = 2604

        dmk(10) = 145
        dmk2(10) = 14
        hhai(10) = 4048

        dmk(11) = 126
        dmk2(11) = 13
        hhai(11) = 3256

        dmk(12) = 135
        dmk2(12) = 11
        hhai(12) = 1600

        dmk(13) = 214
        dmk2(13) = 10
        hhai(13) = 3249

        dmk(14) = 315
        dmk2(14) = 10
        hhai(14) = 4501

        dmk(15) = 312
        dmk2(15) = 9
        hhai(15) = 2814

        dmk(16) = 314
        dmk2(16) = 9
        hhai(16) = 5907

        dmk(17) = 146
        dmk2(17) = 9
        hhai(17) = 2934

        dmk(18) = 215
        dmk2(18) = 8
        hhai(18) = 5992

        dmk(19) = 241
        dmk2(19) = 7
        hhai(19) = 8671

        dmk(20) = 162
        dmk2(20) = 7
        hhai(20) = 7108

        dmk(21) = 153
        dmk2(21) = 7
        hhai(21) = 5122

        dmk(22) = 231
        dmk2(22) = 7
        hhai(22) = 2817

        dmk(23) = 341
        dmk2(23) = 7
        hhai(23) = 3225

        dmk(24) = 152
        dmk2(24) = 6
        hhai(24) = 4981

        dmk(25) = 243
        dmk2(25) = 6
        hhai(25) = 6583

        dmk(26) = 154
        dmk2(26) = 6
        hhai(26) = 8271

        dmk(27) = 413
        dmk2(27) = 6
        hhai(27) = 6890

        dmk(28) = 324
        dmk2(28) = 5
        hhai(28) = 7780

        ' hhai is not sorted either. Row 29 holds 27870, far above the 7780 at row 28 and the 4334
        ' at row 30.
        dmk(29) = 254
        dmk2(29) = 5
        hhai(29) = 27870

        dmk(30) = 412
        dmk2(30) = 5
        hhai(30) = 4334

        dmk(31) = 316
        dmk2(31) = 5
        hhai(31) = 7320

        dmk(32) = 461
        dmk2(32) = 5
        hhai(32) = 27022

        dmk(33) = 325
        dmk2(33) = 4
        hhai(33) = 8497

        dmk(34) = 245
        dmk2(34) = 4
        hhai(34) = 8167

        dmk(35) = 342
        dmk2(35) = 4
        hhai(35) = 5392

        dmk(36) = 345
        dmk2(36) = 4
        hhai(36) = 10357

        dmk(37) = 346
        dmk2(37) = 4
        hhai(37) = 23572

        dmk(38) = 156
        dmk2(38) = 4
        hhai(38) = 5205

        dmk(39) = 261
        dmk2(39) = 4
        hhai(39) = 26780

        dmk(40) = 415
        dmk2(40) = 4
        hhai(40) = 17305

        ' Runs only after all 40 dmk rows are set. If it ran earlier, sdmk would keep the previous
        ' set's text for the rows not yet written. With these values ToString yields three
        ' characters, for example "123" for row 1.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads the second data set in the same layout as r1324 and writes the same slots, so it fully
    ''' replaces the first set. dmk2 again never rises down the rows, from 49 at row 1 to 3 at row
    ''' 40.
    ''' </summary>
    Sub r1325()
        kazz = 527
        aa(1) = 57
        aa(2) = 13
        aa(3) = 14
        aa(4) = 8
        aa(5) = 5
        aa(6) = 3
        dmk(1) = 123
        dmk2(1) = 49
        hhai(1) = 895

        dmk(2) = 132
        dmk2(2) = 45
        hhai(2) = 1022

        ' The same dmk value can sit at different rows in different sets. 134 is row 4 in r1324
        ' but row 3 here, and row 3 held 124 there. An index therefore does not name the same dmk
        ' across sets. Only rows 1 and 2 (123 and 132) match in all three Subs.
        dmk(3) = 134
        dmk2(3) = 30
        hhai(3) = 1253

        dmk(4) = 135
        dmk2(4) = 25
        hhai(4) = 1266

        dmk(5) = 124
        dmk2(5) = 24
        hhai(5) = 1823

        dmk(6) = 125
        dmk2(6) = 23
        hhai(6) = 1568

        dmk(7) = 213
        dmk2(7) = 17
        hhai(7) = 3334

        dmk(8) = 152
        dmk2(8) = 16
        hhai(8) = 3346

        dmk(9) = 136
        dmk2(9) = 16
        hhai(9) = 3071

        dmk(10) = 142
        dmk2(10) = 13
        hhai(10) = 2956

        dmk(11) = 314
        dmk2(11) = 13
        hhai(11) = 3470

        dmk(12) = 312
        dmk2(12) = 12
        hhai(12) = 2570

        dmk(13) = 126
        dmk2(13) = 11
        hhai(13) = 2746

        dmk(14) = 315
        dmk2(14) = 11
        hhai(14) = 2499

        dmk(15) = 153
        dmk2(15) = 9
        hhai(15) = 4351

        dmk(16) = 143
        dmk2(16) = 9
        hhai(16) = 5001

        dmk(17) = 214
        dmk2(17) = 9
        hhai(17) = 6072

        dmk(18) = 215
        dmk2(18) = 8
        hhai(18) = 3766

        dmk(19) = 156
        dmk2(19) = 8
        hhai(19) = 5587

        dmk(20) = 413
        dmk2(20) = 8
        hhai(20) = 7537

        dmk(21) = 325
        dmk2(21) = 6
        hhai(21) = 13730

        dmk(22) = 351
        dmk2(22) = 6
        hhai(22) = 18135

        dmk(23) = 231
        dmk2(23) = 6
        hhai(23) = 9126

        dmk(24) = 415
        dmk2(24) = 6
        hhai(24) = 10196

        dmk(25) = 512
        dmk2(25) = 5
        hhai(25) = 11800

        dmk(26) = 165
        dmk2(26) = 4
        hhai(26) = 13057

        dmk(27) = 341
        dmk2(27) = 4
        hhai(27) = 8415

        dmk(28) = 241
        dmk2(28) = 4
        hhai(28) = 11595

        dmk(29) = 352
        dmk2(29) = 4
        hhai(29) = 6595

        dmk(30) = 145
        dmk2(30) = 4
        hhai(30) = 4267

        dmk(31) = 146
        dmk2(31) = 4
        hhai(31) = 4442

        dmk(32) = 435
        dmk2(32) = 4
        hhai(32) = 38265

        dmk(33) = 162
        dmk2(33) = 4
        hhai(33) = 6607

        dmk(34) = 245
        dmk2(34) = 3
        hhai(34) = 4200

        dmk(35) = 253
        dmk2(35) = 3
        hhai(35) = 11086

        dmk(36) = 256
        dmk2(36) = 3
        hhai(36) = 8323

        dmk(37) = 163
        dmk2(37) = 3
        hhai(37) = 3653

        dmk(38) = 236
        dmk2(38) = 3
        hhai(38) = 5956

        dmk(39) = 154
        dmk2(39) = 3
        hhai(39) = 4520

        dmk(40) = 425
        dmk2(40) = 3
        hhai(40) = 17560

        ' Same refresh as in r1324, so sdmk holds this set's dmk values as text.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Loads the third data set. Its dmk2 values are lower overall: 30 at row 1, down to 2 for rows
    ''' 38 to 40. It also sets aa(4), aa(5) and aa(6) all to 5.
    ''' </summary>
    Sub r1326()
        ' kazz is one value for the whole set, not per row. It is 354 here, against 588 and 527 in
        ' the other two sets.
        kazz = 354
        aa(1) = 56
        aa(2) = 16
        aa(3) = 12
        aa(4) = 5
        aa(5) = 5
        aa(6) = 5
        dmk(1) = 123
        dmk2(1) = 30
        hhai(1) = 836

        dmk(2) = 132
        dmk2(2) = 23
        hhai(2) = 1065

        dmk(3) = 136
        dmk2(3) = 19
        hhai(3) = 1487

        dmk(4) = 134
        dmk2(4) = 15
        hhai(4) = 2033

        dmk(5) = 124
        dmk2(5) = 15
        hhai(5) = 3215

        dmk(6) = 213
        dmk2(6) = 15
        hhai(6) = 3639

        dmk(7) = 135
        dmk2(7) = 12
        hhai(7) = 1621

        dmk(8) = 162
        dmk2(8) = 11
        hhai(8) = 3746

        dmk(9) = 142
        dmk2(9) = 11
        hhai(9) = 2932

        dmk(10) = 126
        dmk2(10) = 9
        hhai(10) = 1908

        dmk(11) = 125
        dmk2(11) = 9
        hhai(11) = 2193

        dmk(12) = 163
        dmk2(12) = 8
        hhai(12) = 2228

        dmk(13) = 152
        dmk2(13) = 8
        hhai(13) = 3113

        dmk(14) = 231
        dmk2(14) = 8
        hhai(14) = 6521

        dmk(15) = 312
        dmk2(15) = 8
        hhai(15) = 2400

        dmk(16) = 314
        dmk2(16) = 8
        hhai(16) = 6593

        dmk(17) = 316
        dmk2(17) = 7
        hhai(17) = 3430

        dmk(18) = 315
        dmk2(18) = 6
        hhai(18) = 6721

        dmk(19) = 215
        dmk2(19) = 6
        hhai(19) = 6546

        dmk(20) = 146
        dmk2(20) = 5
        hhai(20) = 3488

        dmk(21) = 143
        dmk2(21) = 5
        hhai(21) = 2828

        dmk(22) = 156
        dmk2(22) = 5
        hhai(22) = 8178

        dmk(23) = 164
        dmk2(23) = 4
        hhai(23) = 6175

        dmk(24) = 153
        dmk2(24) = 4
        hhai(24) = 5620

        dmk(25) = 214
        dmk2(25) = 4
        hhai(25) = 5467

        dmk(26) = 421
        dmk2(26) = 4
        hhai(26) = 10615

        dmk(27) = 251
        dmk2(27) = 3
        hhai(27) = 18903

        dmk(28) = 261
        dmk2(28) = 3
        hhai(28) = 5406

        dmk(29) = 145
        dmk2(29) = 3
        hhai(29) = 3360

        dmk(30) = 165
        dmk2(30) = 3
        hhai(30) = 7593

        dmk(31) = 234
        dmk2(31) = 3
        hhai(31) = 16066

        dmk(32) = 236
        dmk2(32) = 3
        hhai(32) = 7330

        dmk(33) = 241
        dmk2(33) = 3
        hhai(33) = 7306

        dmk(34) = 451
        dmk2(34) = 3
        hhai(34) = 18700

        dmk(35) = 513
        dmk2(35) = 3
        hhai(35) = 7576

        dmk(36) = 516
        dmk2(36) = 3
        hhai(36) = 18706

        dmk(37) = 523
        dmk2(37) = 3
        ' Row 37 holds 79320, the largest hhai in this set, while its neighbours hold 18706 and
        ' 12585. This shows again that hhai plays no part in the row order.
        hhai(37) = 79320

        dmk(38) = 352
        dmk2(38) = 2
        hhai(38) = 12585

        dmk(39) = 361
        dmk2(39) = 2
        hhai(39) = 33885

        dmk(40) = 413
        dmk2(40) = 2
        hhai(40) = 9875

        ' Last step of the third set. Without it, sdmk would still hold whichever set was loaded
        ' before, while dmk holds this one.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

End Class
