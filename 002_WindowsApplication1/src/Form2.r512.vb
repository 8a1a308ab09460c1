Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one stored table into the form-level arrays. dmk, dmk2, hhai and sdmk must already be
    ''' allocated to at least 41 elements and aa to at least 7, or the first assignment throws.
    ''' </summary>
    Sub r5123()
        ' This total is larger than the sum of the forty listed hit counts (324 here), so the rows
        ' cover only part of it.
        kazz = 414
        ' The six tallies aa(1) to aa(6) sum to 100 in this table (47+14+12+6+19+2). aa(0) and any
        ' index above 6 keep whatever they held before.
        aa(1) = 47
        aa(2) = 14
        aa(3) = 12
        aa(4) = 6
        aa(5) = 19
        aa(6) = 2

        ' Each row uses three distinct digits from 1 to 6 and the order of the digits counts, so
        ' 125 and 152 are separate rows. Rows run in non-increasing hit count order (25, 23, 20,
        ' ...), so index 1 is the most frequent combination.
        dmk(1) = 125
        ' dmk2 holds the hit count for the digits in dmk at the same index, and hhai belongs to
        ' that index as well. The three arrays stay aligned only by position, so moving a row
        ' means moving all three of its assignments together.
        dmk2(1) = 25
        ' hhai does not follow the hit count order. It rises and falls from row to row, from 1419
        ' here up to 23060 at index 39, so nothing here keeps it sorted.
        hhai(1) = 1419

        dmk(2) = 152
        dmk2(2) = 23
        hhai(2) = 1646

        dmk(3) = 123
        dmk2(3) = 20
        hhai(3) = 2100

        dmk(4) = 135
        dmk2(4) = 15
        hhai(4) = 2299

        dmk(5) = 153
        dmk2(5) = 15
        hhai(5) = 1679

        dmk(6) = 132
        dmk2(6) = 13
        hhai(6) = 3616

        ' dmk(6) to dmk(8) share 13 hits. Within that tie the rows 132, 126 and 512 are in neither
        ' numeric order nor hhai order (3616, 3797, 3433).
        dmk(7) = 126
        dmk2(7) = 13
        hhai(7) = 3797

        dmk(8) = 512
        dmk2(8) = 13
        hhai(8) = 3433

        dmk(9) = 124
        dmk2(9) = 12
        hhai(9) = 2056

        dmk(10) = 213
        dmk2(10) = 11
        hhai(10) = 2387

        dmk(11) = 154
        dmk2(11) = 11
        hhai(11) = 2360

        dmk(12) = 215
        dmk2(12) = 9
        hhai(12) = 3526

        dmk(13) = 513
        dmk2(13) = 9
        hhai(13) = 2227

        dmk(14) = 523
        dmk2(14) = 9
        hhai(14) = 4861

        dmk(15) = 136
        dmk2(15) = 8
        hhai(15) = 8200

        dmk(16) = 516
        dmk2(16) = 8
        hhai(16) = 5768

        dmk(17) = 145
        dmk2(17) = 8
        hhai(17) = 6983

        dmk(18) = 351
        dmk2(18) = 7
        hhai(18) = 3860

        dmk(19) = 235
        dmk2(19) = 6
        hhai(19) = 3315

        dmk(20) = 514
        dmk2(20) = 6
        hhai(20) = 3191

        dmk(21) = 532
        dmk2(21) = 6
        hhai(21) = 9808

        dmk(22) = 251
        dmk2(22) = 5
        hhai(22) = 2590

        dmk(23) = 325
        dmk2(23) = 5
        hhai(23) = 10488

        dmk(24) = 156
        dmk2(24) = 5
        hhai(24) = 3386

        dmk(25) = 521
        dmk2(25) = 5
        hhai(25) = 2200

        dmk(26) = 451
        dmk2(26) = 5
        hhai(26) = 8230

        dmk(27) = 142
        dmk2(27) = 5
        hhai(27) = 4306

        dmk(28) = 241
        dmk2(28) = 4
        ' hhai(28) is 17987 against 4306 one row earlier, so neighbouring rows can differ several
        ' times over in hhai.
        hhai(28) = 17987

        dmk(29) = 245
        dmk2(29) = 4
        hhai(29) = 8022

        dmk(30) = 143
        dmk2(30) = 4
        hhai(30) = 4100

        dmk(31) = 312
        dmk2(31) = 4
        hhai(31) = 7102

        dmk(32) = 146
        dmk2(32) = 4
        hhai(32) = 7257

        dmk(33) = 231
        dmk2(33) = 4
        hhai(33) = 7622

        dmk(34) = 165
        dmk2(34) = 4
        hhai(34) = 6387

        dmk(35) = 542
        dmk2(35) = 4
        hhai(35) = 17370

        dmk(36) = 354
        dmk2(36) = 3
        hhai(36) = 15240

        dmk(37) = 412
        dmk2(37) = 3
        hhai(37) = 17430

        dmk(38) = 253
        dmk2(38) = 3
        hhai(38) = 4653

        dmk(39) = 452
        dmk2(39) = 3
        hhai(39) = 23060

        dmk(40) = 456
        dmk2(40) = 3
        ' Index 40 is the last row written. All three loaders fill exactly forty rows, which is
        ' what lets each one fully replace the previous table.
        hhai(40) = 16400

        ' Every one of indices 1 to 40 is overwritten, so a table loaded earlier leaves no stale
        ' entries behind. Because dmk already holds text, sdmk gets the same digits, for example
        ' "125".
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Same layout and ordering as r5123, with a different total, tallies and rows. The tallies add
    ''' up to 101 here rather than 100.
    ''' </summary>
    Sub r5124()
        ' Here kazz is 436 while the forty hit counts add up to 340 (26+22+19+18+15+13+13+12,
        ' three 11s, two 10s, three 9s, three 7s, five 6s, seven 5s and nine 4s). As in r5123, the
        ' rows cover only part of the total.
        kazz = 436
        aa(1) = 43
        aa(2) = 17
        aa(3) = 5
        aa(4) = 11
        aa(5) = 22
        aa(6) = 3

        ' The first two rows are 125 and 152 in all three tables: the same digits in two orders,
        ' each kept as its own row.
        dmk(1) = 125
        dmk2(1) = 26
        hhai(1) = 1911

        dmk(2) = 152
        dmk2(2) = 22
        hhai(2) = 1758

        ' Row order differs from r5123 after the top two. 124 is third here but ninth there, so an
        ' index gives a rank within one table, not a fixed combination.
        dmk(3) = 124
        dmk2(3) = 19
        hhai(3) = 1563

        dmk(4) = 215
        dmk2(4) = 18
        hhai(4) = 2572

        dmk(5) = 154
        dmk2(5) = 15
        hhai(5) = 1964

        dmk(6) = 153
        dmk2(6) = 13
        hhai(6) = 2615

        dmk(7) = 514
        dmk2(7) = 13
        hhai(7) = 2122

        dmk(8) = 512
        dmk2(8) = 12
        hhai(8) = 2177

        dmk(9) = 132
        dmk2(9) = 11
        hhai(9) = 4523

        dmk(10) = 135
        dmk2(10) = 11
        hhai(10) = 4784

        dmk(11) = 145
        dmk2(11) = 11
        hhai(11) = 1790

        dmk(12) = 214
        dmk2(12) = 10
        hhai(12) = 4730

        dmk(13) = 521
        dmk2(13) = 10
        hhai(13) = 2382

        ' 123, which is third in r5123 with 20 hits, is fourteenth here with 9.
        dmk(14) = 123
        dmk2(14) = 9
        hhai(14) = 2454

        dmk(15) = 143
        dmk2(15) = 9
        hhai(15) = 2936

        dmk(16) = 241
        dmk2(16) = 9
        hhai(16) = 10616

        dmk(17) = 451
        dmk2(17) = 7
        hhai(17) = 3221

        dmk(18) = 134
        dmk2(18) = 7
        hhai(18) = 1840

        dmk(19) = 543
        dmk2(19) = 7
        hhai(19) = 17211

        dmk(20) = 165
        dmk2(20) = 6
        hhai(20) = 8483

        dmk(21) = 126
        dmk2(21) = 6
        hhai(21) = 4080

        dmk(22) = 251
        dmk2(22) = 6
        hhai(22) = 2825

        dmk(23) = 415
        dmk2(23) = 6
        hhai(23) = 6631

        dmk(24) = 416
        dmk2(24) = 6
        hhai(24) = 7775

        dmk(25) = 142
        dmk2(25) = 5
        hhai(25) = 2258

        dmk(26) = 513
        dmk2(26) = 5
        hhai(26) = 3902

        dmk(27) = 213
        dmk2(27) = 5
        hhai(27) = 7532

        dmk(28) = 516
        dmk2(28) = 5
        hhai(28) = 5874

        dmk(29) = 435
        dmk2(29) = 5
        hhai(29) = 25460

        dmk(30) = 541
        dmk2(30) = 5
        hhai(30) = 7702

        dmk(31) = 254
        dmk2(31) = 5
        hhai(31) = 14056

        dmk(32) = 316
        dmk2(32) = 4
        hhai(32) = 17185

        dmk(33) = 352
        dmk2(33) = 4
        hhai(33) = 7925

        dmk(34) = 452
        dmk2(34) = 4
        hhai(34) = 6422

        dmk(35) = 524
        dmk2(35) = 4
        hhai(35) = 3050

        dmk(36) = 526
        dmk2(36) = 4
        hhai(36) = 18757

        dmk(37) = 146
        dmk2(37) = 4
        hhai(37) = 4737

        dmk(38) = 542
        dmk2(38) = 4
        hhai(38) = 13332

        dmk(39) = 265
        dmk2(39) = 4
        ' The largest hhai in this table, 37450, sits at index 39 with only 4 hits, while index 1
        ' with 26 hits has 1911.
        hhai(39) = 37450

        dmk(40) = 546
        dmk2(40) = 4
        hhai(40) = 5645

        ' As in r5123, all forty sdmk entries are rewritten from this table's dmk values, so sdmk
        ' matches the table just loaded.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Same layout as r5123. Hit counts here fall to 2, so many rows share a count, and their order
    ''' within a tie follows no sort key.
    ''' </summary>
    Sub r5126()
        ' Here kazz is 221 and the forty hit counts add up to 176 (12+12+10+9+9+7+6+6, then five
        ' 5s, ten 4s, six 3s and eleven 2s), again short of the total.
        kazz = 221
        ' These tallies sum to 100 again (44+16+5+8+21+6), unlike the 101 in r5124.
        aa(1) = 44
        aa(2) = 16
        aa(3) = 5
        aa(4) = 8
        aa(5) = 21
        aa(6) = 6

        ' Indices 1 and 2 tie at 12 hits, so unlike r5123 and r5124 the top row is not the single
        ' highest count.
        dmk(1) = 125
        dmk2(1) = 12
        hhai(1) = 1559

        dmk(2) = 152
        dmk2(2) = 12
        hhai(2) = 2137

        dmk(3) = 154
        dmk2(3) = 10
        hhai(3) = 3167

        dmk(4) = 156
        dmk2(4) = 9
        hhai(4) = 1814

        dmk(5) = 215
        dmk2(5) = 9
        hhai(5) = 2422

        dmk(6) = 123
        dmk2(6) = 7
        hhai(6) = 1631

        dmk(7) = 126
        dmk2(7) = 6
        hhai(7) = 2098

        dmk(8) = 512
        dmk2(8) = 6
        hhai(8) = 1530

        ' 162 and 164 appear in none of the other two tables, so the set of combinations, not just
        ' their order, changes between loaders.
        dmk(9) = 162
        dmk2(9) = 5
        hhai(9) = 12858

        dmk(10) = 164
        dmk2(10) = 5
        hhai(10) = 5184

        dmk(11) = 145
        dmk2(11) = 5
        hhai(11) = 3784

        dmk(12) = 135
        dmk2(12) = 5
        hhai(12) = 3396

        dmk(13) = 561
        dmk2(13) = 5
        hhai(13) = 4094

        dmk(14) = 165
        dmk2(14) = 4
        hhai(14) = 7562

        dmk(15) = 213
        dmk2(15) = 4
        hhai(15) = 5200

        dmk(16) = 142
        dmk2(16) = 4
        hhai(16) = 3292

        dmk(17) = 251
        dmk2(17) = 4
        hhai(17) = 2815

        dmk(18) = 153
        dmk2(18) = 4
        hhai(18) = 1980

        dmk(19) = 513
        dmk2(19) = 4
        hhai(19) = 3815

        dmk(20) = 514
        dmk2(20) = 4
        hhai(20) = 2947

        dmk(21) = 521
        dmk2(21) = 4
        hhai(21) = 5240

        dmk(22) = 526
        dmk2(22) = 4
        hhai(22) = 7680

        dmk(23) = 124
        dmk2(23) = 4
        hhai(23) = 2592

        dmk(24) = 253
        dmk2(24) = 3
        hhai(24) = 7690

        dmk(25) = 516
        dmk2(25) = 3
        hhai(25) = 3816

        dmk(26) = 452
        dmk2(26) = 3
        hhai(26) = 17963

        dmk(27) = 216
        dmk2(27) = 3
        hhai(27) = 6846

        dmk(28) = 531
        dmk2(28) = 3
        hhai(28) = 7360

        dmk(29) = 132
        dmk2(29) = 3
        hhai(29) = 5100

        ' Indices 30 to 40, eleven rows, all have 2 hits, the smallest count in any of the three
        ' tables.
        dmk(30) = 235
        dmk2(30) = 2
        hhai(30) = 12355

        dmk(31) = 256
        dmk2(31) = 2
        hhai(31) = 3300

        dmk(32) = 265
        dmk2(32) = 2
        hhai(32) = 16720

        dmk(33) = 315
        dmk2(33) = 2
        hhai(33) = 15485

        dmk(34) = 416
        dmk2(34) = 2
        hhai(34) = 22440

        dmk(35) = 523
        dmk2(35) = 2
        hhai(35) = 2865

        dmk(36) = 524
        dmk2(36) = 2
        hhai(36) = 5170

        dmk(37) = 451
        dmk2(37) = 2
        hhai(37) = 4090

        dmk(38) = 214
        dmk2(38) = 2
        hhai(38) = 3400

        dmk(39) = 532
        dmk2(39) = 2
        hhai(39) = 16175

        dmk(40) = 536
        dmk2(40) = 2
        hhai(40) = 6630

        ' This is the same refresh as in the other loaders. For example, sdmk(40) becomes "536"
        ' from the last row.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
End Class
