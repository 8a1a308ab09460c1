Imports System
Imports System.Data.OleDb
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills one preset set. Every loader writes kazz, aa(1) to aa(6) and all 40 rows, so switching
    ''' sets leaves nothing behind from the previous one.
    ''' </summary>
    Sub r4132()
        ' kazz is set on its own rather than taken from the rows. Here the 40 dmk2 counts add up
        ' to 487, not 598.
        kazz = 598
        ' These six values add up to 45+10+14+24+5+2 = 100. Only indexes 1 to 6 are written, so
        ' aa(0) keeps whatever it held before this loader ran.
        aa(1) = 45
        aa(2) = 10
        aa(3) = 14
        aa(4) = 24
        aa(5) = 5
        aa(6) = 2
        ' Rows are listed with dmk2 never increasing, so row 1 holds the largest count. Keep that
        ' order when adding or editing rows. Each code uses three different digits from 1 to 6,
        ' and no code repeats within a set.
        dmk(1) = 143
        ' Only dmk2 has a fixed order. The hhai values follow no order and do not track the count:
        ' row 1 pairs count 35 with 1380, while row 29 pairs count 6 with 20833.
        dmk2(1) = 35
        hhai(1) = 1380

        dmk(2) = 134
        dmk2(2) = 32
        hhai(2) = 1631

        dmk(3) = 142
        dmk2(3) = 31
        hhai(3) = 1528

        dmk(4) = 412
        dmk2(4) = 26
        hhai(4) = 2666

        dmk(5) = 124
        dmk2(5) = 24
        hhai(5) = 1592

        dmk(6) = 132
        dmk2(6) = 24
        hhai(6) = 2497

        ' Rows 7 and 8 tie at 21 and are written as 145 then 123. Within a tie the order is not by
        ' code, so a sort on dmk2 alone may not reproduce this row order.
        dmk(7) = 145
        dmk2(7) = 21
        hhai(7) = 2892

        dmk(8) = 123
        dmk2(8) = 21
        hhai(8) = 1877

        dmk(9) = 421
        dmk2(9) = 16
        hhai(9) = 4931

        dmk(10) = 415
        dmk2(10) = 15
        hhai(10) = 3592

        dmk(11) = 146
        dmk2(11) = 15
        hhai(11) = 2466

        dmk(12) = 341
        dmk2(12) = 13
        hhai(12) = 2792

        dmk(13) = 154
        dmk2(13) = 12
        hhai(13) = 8371

        dmk(14) = 314
        dmk2(14) = 12
        hhai(14) = 5092

        dmk(15) = 241
        dmk2(15) = 11
        hhai(15) = 5294

        dmk(16) = 413
        dmk2(16) = 11
        hhai(16) = 1485

        dmk(17) = 431
        dmk2(17) = 11
        hhai(17) = 2676

        dmk(18) = 436
        dmk2(18) = 11
        hhai(18) = 6105

        dmk(19) = 312
        dmk2(19) = 10
        hhai(19) = 5800

        dmk(20) = 214
        dmk2(20) = 10
        hhai(20) = 4565

        dmk(21) = 213
        dmk2(21) = 10
        hhai(21) = 5859

        dmk(22) = 135
        dmk2(22) = 9
        hhai(22) = 3304

        dmk(23) = 126
        dmk2(23) = 9
        hhai(23) = 6544

        dmk(24) = 432
        dmk2(24) = 8
        hhai(24) = 6295

        dmk(25) = 136
        dmk2(25) = 7
        hhai(25) = 3691

        dmk(26) = 416
        dmk2(26) = 7
        hhai(26) = 4834

        dmk(27) = 125
        dmk2(27) = 6
        hhai(27) = 2708

        dmk(28) = 423
        dmk2(28) = 6
        hhai(28) = 3278

        dmk(29) = 426
        dmk2(29) = 6
        hhai(29) = 20833

        dmk(30) = 316
        dmk2(30) = 6
        hhai(30) = 11788

        dmk(31) = 164
        dmk2(31) = 6
        hhai(31) = 13331

        dmk(32) = 435
        dmk2(32) = 6
        hhai(32) = 3400

        dmk(33) = 345
        dmk2(33) = 6
        hhai(33) = 6918

        dmk(34) = 354
        dmk2(34) = 5
        hhai(34) = 10886

        dmk(35) = 324
        dmk2(35) = 5
        hhai(35) = 8616

        dmk(36) = 315
        dmk2(36) = 5
        hhai(36) = 8040

        dmk(37) = 152
        dmk2(37) = 5
        hhai(37) = 8248

        dmk(38) = 512
        dmk2(38) = 5
        hhai(38) = 21930

        dmk(39) = 514
        dmk2(39) = 5
        hhai(39) = 11878

        dmk(40) = 243
        dmk2(40) = 4
        ' Row 40 holds the smallest count in this set, 4. Reading dmk2(40) gives the minimum only
        ' while the never-increasing order above is kept.
        hhai(40) = 6920

        ' Every row from 1 to 40 must be assigned above this loop. An unset dmk entry is Nothing,
        ' and calling ToString on it throws. Since dmk already holds text, sdmk ends with the same
        ' strings.
        For i As Integer = 1 To 40
            ' The loop starts at 1, so sdmk(0) is never touched by this loader and keeps any
            ' earlier value.
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout and row order rule as r4132, with kazz at 484.
    ''' </summary>
    Sub r4135()

        ' As in r4132, kazz is not the row total. The 40 dmk2 counts here add up to 391, so
        ' replacing kazz with that sum would change it from 484 to 391.
        kazz = 484
        ' These six add up to 44+6+16+27+5+1 = 99, one less than in r4132.
        aa(1) = 44
        aa(2) = 6
        aa(3) = 16
        aa(4) = 27
        aa(5) = 5
        aa(6) = 1

        ' The same code can sit at a different row in different sets. Here row 1 is 134 and row 2
        ' is 143, the reverse of r4132, so a row index does not name the same code across sets.
        dmk(1) = 134
        dmk2(1) = 34
        hhai(1) = 1105

        dmk(2) = 143
        dmk2(2) = 29
        hhai(2) = 1084

        dmk(3) = 145
        dmk2(3) = 21
        hhai(3) = 1223

        dmk(4) = 413
        dmk2(4) = 20
        hhai(4) = 1764

        dmk(5) = 142
        dmk2(5) = 17
        hhai(5) = 2054

        dmk(6) = 415
        dmk2(6) = 14
        hhai(6) = 1545

        dmk(7) = 135
        dmk2(7) = 13
        hhai(7) = 2513

        ' Rows 7 to 10 all hold 13 and are written as 135, 132, 123, 451. The order within this
        ' tie is neither ascending nor descending by code.
        dmk(8) = 132
        dmk2(8) = 13
        hhai(8) = 2856

        dmk(9) = 123
        dmk2(9) = 13
        hhai(9) = 3553

        dmk(10) = 451
        dmk2(10) = 13
        hhai(10) = 3305

        dmk(11) = 315
        dmk2(11) = 12
        hhai(11) = 5936

        dmk(12) = 314
        dmk2(12) = 12
        hhai(12) = 3364

        dmk(13) = 124
        dmk2(13) = 11
        hhai(13) = 3861

        dmk(14) = 431
        dmk2(14) = 10
        hhai(14) = 1860

        dmk(15) = 341
        dmk2(15) = 9
        hhai(15) = 2305

        dmk(16) = 421
        dmk2(16) = 8
        hhai(16) = 8978

        dmk(17) = 163
        dmk2(17) = 8
        hhai(17) = 9478

        dmk(18) = 153
        dmk2(18) = 8
        hhai(18) = 3847

        dmk(19) = 146
        dmk2(19) = 7
        hhai(19) = 2237

        dmk(20) = 213
        dmk2(20) = 7
        hhai(20) = 9950

        dmk(21) = 152
        dmk2(21) = 7
        hhai(21) = 13368

        dmk(22) = 136
        dmk2(22) = 7
        hhai(22) = 3824

        dmk(23) = 154
        dmk2(23) = 7
        hhai(23) = 5428

        dmk(24) = 452
        dmk2(24) = 7
        hhai(24) = 8152

        dmk(25) = 453
        dmk2(25) = 7
        hhai(25) = 4554

        dmk(26) = 352
        dmk2(26) = 6
        hhai(26) = 15638

        dmk(27) = 425
        dmk2(27) = 6
        hhai(27) = 5415

        dmk(28) = 412
        dmk2(28) = 6
        hhai(28) = 4205

        dmk(29) = 316
        dmk2(29) = 6
        hhai(29) = 10251

        dmk(30) = 156
        dmk2(30) = 6
        hhai(30) = 6365

        dmk(31) = 416
        dmk2(31) = 6
        hhai(31) = 5036

        dmk(32) = 125
        dmk2(32) = 5
        hhai(32) = 4928

        dmk(33) = 435
        dmk2(33) = 5
        hhai(33) = 3910

        dmk(34) = 436
        dmk2(34) = 5
        hhai(34) = 8086

        dmk(35) = 465
        dmk2(35) = 5
        hhai(35) = 11790

        dmk(36) = 541
        dmk2(36) = 5
        hhai(36) = 19952

        dmk(37) = 312
        dmk2(37) = 4
        hhai(37) = 5200

        dmk(38) = 423
        dmk2(38) = 4
        hhai(38) = 11142

        dmk(39) = 342
        dmk2(39) = 4
        hhai(39) = 20120

        dmk(40) = 234
        dmk2(40) = 4
        hhai(40) = 19465

        ' Each loader carries its own copy of this loop. A new set needs one after its last row;
        ' without it, sdmk would still hold the strings from whichever set was loaded before.
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout as r4132. Several rows here share a count of 3, and rows with equal counts keep
    ''' the order written, not an order by code.
    ''' </summary>
    Sub r4136()
        ' Here the dmk2 counts add up to 283 against kazz 366. The gap between kazz and the row
        ' total differs per set: 598−487 = 111 in r4132, 484−391 = 93 in r4135, and 366−283 = 83
        ' here.
        kazz = 366
        ' These six add up to 42+8+15+26+3+5 = 99, the same total as r4135 but spread differently,
        ' with aa(6) larger than aa(5) in this set only.
        aa(1) = 42
        aa(2) = 8
        aa(3) = 15
        aa(4) = 26
        aa(5) = 3
        aa(6) = 5

        ' Rows 1 and 2 repeat the order of r4135 (134 then 143), not the order of r4132.
        dmk(1) = 134
        dmk2(1) = 26
        hhai(1) = 1271

        dmk(2) = 143
        dmk2(2) = 20
        hhai(2) = 1339

        dmk(3) = 142
        dmk2(3) = 17
        hhai(3) = 2189

        dmk(4) = 146
        dmk2(4) = 16
        hhai(4) = 2030

        dmk(5) = 413
        dmk2(5) = 14
        hhai(5) = 1445

        dmk(6) = 124
        dmk2(6) = 12
        hhai(6) = 3084

        dmk(7) = 416
        dmk2(7) = 12
        hhai(7) = 1951

        dmk(8) = 314
        dmk2(8) = 10
        hhai(8) = 4532

        dmk(9) = 412
        dmk2(9) = 8
        hhai(9) = 3262

        dmk(10) = 163
        dmk2(10) = 8
        hhai(10) = 4370

        dmk(11) = 132
        dmk2(11) = 8
        hhai(11) = 3513

        dmk(12) = 213
        dmk2(12) = 7
        hhai(12) = 5557

        dmk(13) = 123
        dmk2(13) = 7
        hhai(13) = 16604

        dmk(14) = 316
        dmk2(14) = 7
        hhai(14) = 7290

        dmk(15) = 431
        dmk2(15) = 7
        hhai(15) = 2494

        dmk(16) = 415
        dmk2(16) = 6
        hhai(16) = 2630

        dmk(17) = 153
        dmk2(17) = 6
        hhai(17) = 8486

        dmk(18) = 346
        dmk2(18) = 6
        hhai(18) = 3443

        dmk(19) = 436
        dmk2(19) = 6
        hhai(19) = 3018

        dmk(20) = 451
        dmk2(20) = 6
        hhai(20) = 5121

        dmk(21) = 341
        dmk2(21) = 5
        hhai(21) = 6312

        dmk(22) = 165
        dmk2(22) = 5
        hhai(22) = 10312

        dmk(23) = 164
        dmk2(23) = 5
        hhai(23) = 6152

        dmk(24) = 465
        dmk2(24) = 5
        hhai(24) = 7300

        dmk(25) = 312
        dmk2(25) = 4
        hhai(25) = 7017

        dmk(26) = 234
        dmk2(26) = 4
        hhai(26) = 16222

        dmk(27) = 452
        dmk2(27) = 4
        hhai(27) = 13322

        dmk(28) = 461
        dmk2(28) = 4
        hhai(28) = 9762

        dmk(29) = 345
        dmk2(29) = 4
        hhai(29) = 10937

        dmk(30) = 641
        dmk2(30) = 4
        hhai(30) = 7860

        ' Rows 31 to 40 all share the count 3, so the smallest count in this set is 3, against 4
        ' in the other two. Any code that looks up a row by its count sees ten equal rows here.
        dmk(31) = 342
        dmk2(31) = 3
        hhai(31) = 5213

        dmk(32) = 136
        dmk2(32) = 3
        hhai(32) = 5506

        dmk(33) = 152
        dmk2(33) = 3
        hhai(33) = 16700

        dmk(34) = 361
        dmk2(34) = 3
        hhai(34) = 5580

        dmk(35) = 216
        dmk2(35) = 3
        hhai(35) = 9163

        dmk(36) = 231
        dmk2(36) = 3
        hhai(36) = 22976

        dmk(37) = 126
        dmk2(37) = 3
        hhai(37) = 2246

        dmk(38) = 256
        dmk2(38) = 3
        hhai(38) = 18953

        dmk(39) = 421
        dmk2(39) = 3
        hhai(39) = 6873

        dmk(40) = 425
        dmk2(40) = 3
        hhai(40) = 8233

        ' Every value this loader sets is written before this loop and nothing earlier is read.
        ' Calling r4136 twice therefore leaves the same state as calling it once, whatever set was
        ' loaded before.
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

End Class
