' Loads one of three fixed data sets into the form's shared fields, chosen by calling r2431, r2435
' or r2436. Each sub sets the single value kazz, the six entries aa(1) to aa(6), and 40 parallel
' rows in dmk, dmk2 and hhai at indices 1 to 40. It then fills sdmk(1..40) with the text of each
' dmk value. Every sub writes exactly these same slots and never touches index 0, so the sub
' called last fully replaces whatever set was loaded before. Anything that reads sdmk must run
' after one of these subs so the strings match the numbers.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row i is described by dmk(i), dmk2(i) and hhai(i) together. The three assignments of a row
    ''' must stay on the same index, because moving one value to another index pairs it with the
    ''' wrong partners.
    ''' </summary>
    Sub r2431()


        ' kazz holds one value per data set: 309 here, 159 in r2435 and 49 in r2436.
        kazz = 309
        ' aa is filled only at indices 1 to 6, and each sub overwrites all six.
        aa(1) = 26
        aa(2) = 36
        aa(3) = 15
        aa(4) = 16
        aa(5) = 5

        aa(6) = 2

        ' Every dmk value in these sets is a three-digit number whose digits are distinct and lie
        ' between 1 and 6, such as 243 or 412. Rows are ordered by dmk2 from largest to smallest:
        ' 18, 16, 16, 13 and so on down to 3 at row 40. hhai follows no order, and rows tied on
        ' dmk2 are not sorted by dmk either.
        dmk(1) = 243
        dmk2(1) = 18
        hhai(1) = 1949
        dmk(2) = 214
        dmk2(2) = 16
        hhai(2) = 1731

        dmk(3) = 124
        dmk2(3) = 16
        hhai(3) = 2001
        dmk(4) = 234
        dmk2(4) = 13
        hhai(4) = 1682

        dmk(5) = 241
        dmk2(5) = 12
        hhai(5) = 3086
        dmk(6) = 213
        dmk2(6) = 9
        hhai(6) = 2616

        dmk(7) = 342
        dmk2(7) = 9
        hhai(7) = 4082
        dmk(8) = 123
        dmk2(8) = 8
        hhai(8) = 2337

        dmk(9) = 231
        dmk2(9) = 8
        hhai(9) = 3841
        dmk(10) = 125
        dmk2(10) = 7
        hhai(10) = 3532

        dmk(11) = 412
        dmk2(11) = 7
        hhai(11) = 5730
        dmk(12) = 324
        dmk2(12) = 6
        hhai(12) = 3645

        dmk(13) = 143
        dmk2(13) = 6
        hhai(13) = 3426
        dmk(14) = 264
        dmk2(14) = 6
        hhai(14) = 12531

        dmk(15) = 421
        dmk2(15) = 6
        hhai(15) = 2755
        dmk(16) = 423
        dmk2(16) = 6
        hhai(16) = 2381

        dmk(17) = 314
        dmk2(17) = 5
        hhai(17) = 10200
        dmk(18) = 134
        dmk2(18) = 5
        hhai(18) = 8412

        dmk(19) = 142
        dmk2(19) = 5
        hhai(19) = 2128
        dmk(20) = 452
        dmk2(20) = 5
        hhai(20) = 8592

        dmk(21) = 136
        dmk2(21) = 4
        hhai(21) = 2867
        dmk(22) = 216
        dmk2(22) = 4
        hhai(22) = 5025

        dmk(23) = 153
        dmk2(23) = 4
        hhai(23) = 9247
        dmk(24) = 341
        dmk2(24) = 4
        hhai(24) = 3192

        dmk(25) = 154
        dmk2(25) = 4
        hhai(25) = 11572
        dmk(26) = 235
        dmk2(26) = 4
        hhai(26) = 4050

        dmk(27) = 162
        dmk2(27) = 4
        hhai(27) = 5132
        dmk(28) = 132
        dmk2(28) = 4
        hhai(28) = 2145

        dmk(29) = 436
        dmk2(29) = 4
        hhai(29) = 10935
        dmk(30) = 451
        dmk2(30) = 4
        hhai(30) = 5982

        dmk(31) = 246
        dmk2(31) = 4
        hhai(31) = 1285
        dmk(32) = 326
        dmk2(32) = 3
        hhai(32) = 18106

        dmk(33) = 251
        dmk2(33) = 3
        hhai(33) = 13150
        dmk(34) = 253
        dmk2(34) = 3
        hhai(34) = 4383

        dmk(35) = 164
        dmk2(35) = 3
        hhai(35) = 6693
        dmk(36) = 312
        dmk2(36) = 3
        hhai(36) = 3790

        dmk(37) = 245
        dmk2(37) = 3
        hhai(37) = 2396
        dmk(38) = 315
        dmk2(38) = 3
        hhai(38) = 24070

        dmk(39) = 135
        dmk2(39) = 3
        hhai(39) = 10616
        dmk(40) = 325
        dmk2(40) = 3
        hhai(40) = 2540

        ' This loop runs only after all 40 rows are set, so each sdmk(i) is the decimal text of
        ' the final dmk(i); for example, dmk(1) = 243 gives sdmk(1) = "243". The bound 40 matches
        ' the last row written above, so adding rows means raising it here as well.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString


        Next
    End Sub


    ''' <summary>
    ''' Uses the same layout as r2431 with different numbers. Rows again run from the largest dmk2
    ''' (10 at row 1) down to 1 in rows 35 to 40.
    ''' </summary>
    Sub r2435()
        kazz = 159
        aa(1) = 15
        aa(2) = 40
        aa(3) = 14
        aa(4) = 23
        aa(5) = 6
        aa(6) = 2

        ' The row order is again by dmk2 only. For example, rows 5 to 9 all have dmk2 = 5, and
        ' their dmk codes 231, 253, 324, 412 and 243 follow no sorted order.
        dmk(1) = 213
        dmk2(1) = 10
        hhai(1) = 3060
        dmk(2) = 234
        dmk2(2) = 9
        hhai(2) = 1107

        dmk(3) = 245
        dmk2(3) = 7
        hhai(3) = 1055
        dmk(4) = 423
        dmk2(4) = 6
        hhai(4) = 3316

        dmk(5) = 231
        dmk2(5) = 5
        hhai(5) = 1760
        dmk(6) = 253
        dmk2(6) = 5
        hhai(6) = 4812

        dmk(7) = 324
        dmk2(7) = 5
        hhai(7) = 3894
        dmk(8) = 412
        dmk2(8) = 5
        hhai(8) = 4070

        dmk(9) = 243
        dmk2(9) = 5
        hhai(9) = 1460
        dmk(10) = 214
        dmk2(10) = 4
        hhai(10) = 3360

        dmk(11) = 241
        dmk2(11) = 4
        hhai(11) = 3677
        dmk(12) = 325
        dmk2(12) = 4
        hhai(12) = 8052

        dmk(13) = 215
        dmk2(13) = 4
        hhai(13) = 9602
        dmk(14) = 123
        dmk2(14) = 4
        hhai(14) = 3310

        dmk(15) = 452
        dmk2(15) = 4
        hhai(15) = 13837
        dmk(16) = 512
        dmk2(16) = 4
        hhai(16) = 26597

        dmk(17) = 421
        dmk2(17) = 3
        hhai(17) = 4453
        dmk(18) = 216
        dmk2(18) = 3
        hhai(18) = 4176

        dmk(19) = 432
        dmk2(19) = 3
        hhai(19) = 4543
        dmk(20) = 435
        dmk2(20) = 3
        hhai(20) = 4396

        dmk(21) = 235
        dmk2(21) = 3
        hhai(21) = 2500
        dmk(22) = 456
        dmk2(22) = 3
        hhai(22) = 13033

        dmk(23) = 124
        dmk2(23) = 3
        hhai(23) = 3500
        dmk(24) = 146
        dmk2(24) = 2
        hhai(24) = 2680

        dmk(25) = 415
        dmk2(25) = 2
        hhai(25) = 8340
        dmk(26) = 156
        dmk2(26) = 2
        hhai(26) = 16990

        dmk(27) = 246
        dmk2(27) = 2
        hhai(27) = 1805
        dmk(28) = 425
        dmk2(28) = 2
        hhai(28) = 5435

        dmk(29) = 125
        dmk2(29) = 2
        hhai(29) = 3250
        dmk(30) = 314
        dmk2(30) = 2
        hhai(30) = 7800

        dmk(31) = 451
        dmk2(31) = 2
        hhai(31) = 16070
        dmk(32) = 134
        dmk2(32) = 2
        hhai(32) = 4535

        dmk(33) = 143
        dmk2(33) = 2
        hhai(33) = 4530
        dmk(34) = 346
        dmk2(34) = 2
        hhai(34) = 24890

        dmk(35) = 326
        dmk2(35) = 1
        hhai(35) = 11480
        dmk(36) = 341
        dmk2(36) = 1
        hhai(36) = 3660

        dmk(37) = 342
        dmk2(37) = 1
        hhai(37) = 5600
        dmk(38) = 132
        dmk2(38) = 1
        hhai(38) = 980

        dmk(39) = 351
        dmk2(39) = 1
        hhai(39) = 17410
        dmk(40) = 352
        dmk2(40) = 1
        hhai(40) = 4160

        ' This is the same conversion as in r2431; for example, dmk(16) = 512 gives sdmk(16) =
        ' "512".
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString


        Next
    End Sub


    ''' <summary>
    ''' Uses the same layout again, but unlike the other two sets, this one ends with rows whose
    ''' dmk2 and hhai are both 0.
    ''' </summary>
    Sub r2436()
        kazz = 49
        aa(1) = 18
        aa(2) = 47
        aa(3) = 16
        aa(4) = 8
        aa(5) = 4

        aa(6) = 6
        dmk(1) = 245
        dmk2(1) = 5
        hhai(1) = 2426
        dmk(2) = 264
        dmk2(2) = 4
        hhai(2) = 4187

        dmk(3) = 235
        dmk2(3) = 2
        hhai(3) = 2025
        dmk(4) = 236
        dmk2(4) = 2
        hhai(4) = 935

        dmk(5) = 243
        dmk2(5) = 2
        hhai(5) = 9910
        dmk(6) = 135
        dmk2(6) = 2
        hhai(6) = 2000

        dmk(7) = 234
        dmk2(7) = 2
        hhai(7) = 585
        dmk(8) = 312
        dmk2(8) = 2
        hhai(8) = 10740

        dmk(9) = 326
        dmk2(9) = 2
        hhai(9) = 3105
        dmk(10) = 123
        dmk2(10) = 1
        hhai(10) = 910

        dmk(11) = 136
        dmk2(11) = 1
        hhai(11) = 5060
        dmk(12) = 143
        dmk2(12) = 1
        hhai(12) = 3120

        dmk(13) = 241
        dmk2(13) = 1
        hhai(13) = 2200
        dmk(14) = 145
        dmk2(14) = 1
        hhai(14) = 38630

        dmk(15) = 146
        dmk2(15) = 1
        hhai(15) = 36370
        dmk(16) = 246
        dmk2(16) = 1
        hhai(16) = 1490

        dmk(17) = 251
        dmk2(17) = 1
        hhai(17) = 23160
        dmk(18) = 253
        dmk2(18) = 1
        hhai(18) = 28550

        dmk(19) = 263
        dmk2(19) = 1
        hhai(19) = 2130
        dmk(20) = 152
        dmk2(20) = 1
        hhai(20) = 510

        dmk(21) = 154
        dmk2(21) = 1
        hhai(21) = 52570
        dmk(22) = 231
        dmk2(22) = 1
        hhai(22) = 1590

        dmk(23) = 361
        dmk2(23) = 1
        hhai(23) = 8910
        dmk(24) = 412
        dmk2(24) = 1
        hhai(24) = 26130

        dmk(25) = 421
        dmk2(25) = 1
        hhai(25) = 14660
        dmk(26) = 423
        dmk2(26) = 1
        hhai(26) = 5200

        dmk(27) = 431
        dmk2(27) = 1
        hhai(27) = 2800
        dmk(28) = 526
        dmk2(28) = 1
        hhai(28) = 9680

        ' hhai(29) = 106950 exceeds 65535, so whatever type hhai has must hold values wider than
        ' 16 bits for this set to load.
        dmk(29) = 561
        dmk2(29) = 1
        hhai(29) = 106950
        dmk(30) = 612
        dmk2(30) = 1
        hhai(30) = 5000

        dmk(31) = 621
        dmk2(31) = 1
        hhai(31) = 16980
        dmk(32) = 654
        dmk2(32) = 1
        hhai(32) = 8590

        ' Rows 33 to 40 carry a dmk code with dmk2 = 0 and hhai = 0, so all 40 slots are still
        ' filled. Code reading these arrays sees these rows as ordinary rows with zero values, not
        ' as missing entries.
        dmk(33) = 162
        dmk2(33) = 0
        hhai(33) = 0
        dmk(34) = 163
        dmk2(34) = 0
        hhai(34) = 0

        dmk(35) = 254
        dmk2(35) = 0
        hhai(35) = 0
        dmk(36) = 256
        dmk2(36) = 0
        hhai(36) = 0

        dmk(37) = 261
        dmk2(37) = 0
        hhai(37) = 0
        dmk(38) = 164
        dmk2(38) = 0
        hhai(38) = 0

        dmk(39) = 165
        dmk2(39) = 0
        hhai(39) = 0
        dmk(40) = 265
        dmk2(40) = 0
        hhai(40) = 0

        ' This loop converts all 40 codes, including the zero-valued rows 33 to 40; for example,
        ' dmk(40) = 265 gives sdmk(40) = "265".
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString


        Next


    End Sub
End Class
