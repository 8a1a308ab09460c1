Partial Public Class Form2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads one data set by overwriting kazz, all six aa slots and all 40 combination slots, so
    ''' nothing from the previous set survives. Any new loader must assign every slot in the same
    ''' way.
    ''' </summary>
    Sub r2163()
        kazz = 217

        ' aa(n) is the win count for lane n.
        aa(1) = 42
        aa(2) = 24
        aa(3) = 10
        aa(4) = 11
        aa(5) = 6
        aa(6) = 8

        ' Slots are in descending order of count, and ties are in no particular order. The 40
        ' counts here add up to 168 of the 217 races, so the other finishes are not listed.
        dmk(1) = 123
        ' dmk, dmk2 and hhai are parallel arrays read by the same index, so slot 1 ties
        ' combination 123 to count 15 and hhai 1056. Moving a value in one array without the
        ' matching values in the other two breaks those pairings.
        dmk2(1) = 15
        hhai(1) = 1056

        ' Like 123 above, each of the 40 dmk values here uses three different digits from 1 to 6,
        ' and none repeats, so each slot names a different combination.
        dmk(2) = 213
        dmk2(2) = 13
        hhai(2) = 1514

        dmk(3) = 216
        dmk2(3) = 10
        hhai(3) = 1130

        dmk(4) = 124
        dmk2(4) = 9
        hhai(4) = 1765

        dmk(5) = 126
        dmk2(5) = 8
        hhai(5) = 1143

        dmk(6) = 134
        dmk2(6) = 7
        hhai(6) = 2000

        dmk(7) = 136
        dmk2(7) = 6
        hhai(7) = 4293

        dmk(8) = 163
        dmk2(8) = 6
        hhai(8) = 5771

        dmk(9) = 125
        dmk2(9) = 5
        hhai(9) = 1516


        ' Slots 9 to 11 share count 5, and their dmk values 125, 132 and 145 happen to ascend.
        ' Slots 12 to 19 (162, 135, 142, ...) show that within a tie the codes are not sorted.
        dmk(10) = 132
        dmk2(10) = 5
        hhai(10) = 1668

        dmk(11) = 145
        dmk2(11) = 5
        hhai(11) = 7480

        dmk(12) = 162
        dmk2(12) = 4
        hhai(12) = 3735

        dmk(13) = 135
        dmk2(13) = 4
        hhai(13) = 3745

        dmk(14) = 142
        dmk2(14) = 4
        hhai(14) = 9180

        dmk(15) = 214
        dmk2(15) = 4
        hhai(15) = 4312

        dmk(16) = 146
        dmk2(16) = 4
        hhai(16) = 4315

        dmk(17) = 235
        dmk2(17) = 4
        hhai(17) = 2320

        dmk(18) = 241
        dmk2(18) = 4
        hhai(18) = 4760

        dmk(19) = 426
        dmk2(19) = 4
        ' hhai does not follow the count order: slot 19 holds 14580 while slot 1 holds 1056.
        ' Anything that needs the largest hhai must scan every slot instead of reading slot 1.
        hhai(19) = 14580

        dmk(20) = 236
        dmk2(20) = 3
        hhai(20) = 2776

        dmk(21) = 231
        dmk2(21) = 3
        hhai(21) = 3553

        dmk(22) = 316
        dmk2(22) = 3
        hhai(22) = 5730

        dmk(23) = 324
        dmk2(23) = 3
        hhai(23) = 19430

        dmk(24) = 165
        dmk2(24) = 3
        hhai(24) = 12533

        dmk(25) = 251
        dmk2(25) = 2
        hhai(25) = 2390

        dmk(26) = 253
        dmk2(26) = 2
        hhai(26) = 5385

        dmk(27) = 261
        dmk2(27) = 2
        hhai(27) = 4205

        dmk(28) = 312
        dmk2(28) = 2
        hhai(28) = 5725

        dmk(29) = 314
        dmk2(29) = 2
        hhai(29) = 3105

        dmk(30) = 156
        dmk2(30) = 2
        hhai(30) = 3080

        dmk(31) = 164
        dmk2(31) = 2
        hhai(31) = 6460

        dmk(32) = 412
        dmk2(32) = 2
        hhai(32) = 5910

        dmk(33) = 413
        dmk2(33) = 2
        hhai(33) = 6295

        dmk(34) = 245
        dmk2(34) = 2
        hhai(34) = 2540

        dmk(35) = 435
        dmk2(35) = 2
        hhai(35) = 25160

        dmk(36) = 451
        dmk2(36) = 2
        hhai(36) = 24960

        dmk(37) = 462
        dmk2(37) = 2
        hhai(37) = 15450

        dmk(38) = 512
        dmk2(38) = 2
        hhai(38) = 5305

        dmk(39) = 612
        dmk2(39) = 2
        hhai(39) = 4595

        dmk(40) = 615
        dmk2(40) = 2
        ' Index 40 is the top slot each loader writes, so dmk, dmk2, hhai and sdmk need an upper
        ' bound of at least 40, or these assignments throw IndexOutOfRangeException.
        hhai(40) = 31945

        ' This must run after all 40 dmk values are set, because sdmk is built from them for
        ' display.
        For lo = 1 To 40
            ' Integer ToString gives the bare digits, so 123 becomes "123". sdmk holds strings
            ' made at this moment and does not follow later changes to dmk unless this loop runs
            ' again.
            sdmk(lo) = dmk(lo).ToString
        Next

    End Sub

    ''' <summary>
    ''' Writes the same fields and the same index ranges as r2163 (aa 1 to 6, the four arrays 1 to
    ''' 40, plus kazz), so whichever loader runs last decides all of them.
    ''' </summary>
    Sub r2164()
        ' The 40 counts in this set add up to 49, matching kazz, so every race appears in the
        ' list.
        kazz = 49

        aa(1) = 63
        aa(2) = 22
        aa(3) = 4
        aa(4) = 4
        aa(5) = 6
        ' A lane may have zero wins.
        aa(6) = 0

        dmk(1) = 123
        ' Ties keep the descending order intact: count 6 at slots 2 and 3, then 4 and 3, then
        ' count 2 at slots 6 to 9.
        dmk2(1) = 7
        hhai(1) = 1102

        dmk(2) = 124
        dmk2(2) = 6
        hhai(2) = 1046

        dmk(3) = 126
        dmk2(3) = 6
        hhai(3) = 1153

        dmk(4) = 213
        dmk2(4) = 4
        hhai(4) = 1745

        dmk(5) = 132
        dmk2(5) = 3
        hhai(5) = 2740

        dmk(6) = 143
        dmk2(6) = 2
        hhai(6) = 4185

        dmk(7) = 142
        dmk2(7) = 2
        hhai(7) = 1290

        dmk(8) = 216
        dmk2(8) = 2
        hhai(8) = 1025

        dmk(9) = 245
        dmk2(9) = 2
        hhai(9) = 15900

        ' From here to slot 24 every count is 1. The total is 7 + 6 + 6 + 4 + 3 = 26, plus four 2s
        ' makes 34, plus fifteen 1s makes 49, the value of kazz.
        dmk(10) = 163
        dmk2(10) = 1
        hhai(10) = 3570

        dmk(11) = 164
        dmk2(11) = 1
        hhai(11) = 1250

        dmk(12) = 125
        dmk2(12) = 1
        hhai(12) = 2480

        dmk(13) = 135
        dmk2(13) = 1
        hhai(13) = 3040

        dmk(14) = 231
        dmk2(14) = 1
        hhai(14) = 1820

        dmk(15) = 154
        dmk2(15) = 1
        hhai(15) = 4640

        dmk(16) = 254
        dmk2(16) = 1
        hhai(16) = 17030

        dmk(17) = 256
        dmk2(17) = 1
        hhai(17) = 22290

        dmk(18) = 316
        dmk2(18) = 1
        hhai(18) = 4850

        dmk(19) = 341
        dmk2(19) = 1
        hhai(19) = 37300

        dmk(20) = 423
        dmk2(20) = 1
        hhai(20) = 5260

        dmk(21) = 426
        dmk2(21) = 1
        hhai(21) = 3250

        dmk(22) = 516
        dmk2(22) = 1
        hhai(22) = 5500

        dmk(23) = 536
        dmk2(23) = 1
        hhai(23) = 30080

        dmk(24) = 561
        dmk2(24) = 1
        hhai(24) = 37860


        ' Slots 25 to 40 are combinations that never occurred. Count and payout are both 0, so a
        ' payout of 0 here means no result rather than a free payout.
        dmk(25) = 153
        dmk2(25) = 0
        hhai(25) = 0

        dmk(26) = 234
        dmk2(26) = 0
        hhai(26) = 0

        dmk(27) = 235
        dmk2(27) = 0
        hhai(27) = 0

        dmk(28) = 236
        dmk2(28) = 0
        hhai(28) = 0

        dmk(29) = 241
        dmk2(29) = 0
        hhai(29) = 0

        dmk(30) = 243
        dmk2(30) = 0
        hhai(30) = 0

        dmk(31) = 134
        dmk2(31) = 0
        hhai(31) = 0

        dmk(32) = 246
        dmk2(32) = 0
        hhai(32) = 0

        dmk(33) = 251
        dmk2(33) = 0
        hhai(33) = 0

        dmk(34) = 253
        dmk2(34) = 0
        hhai(34) = 0

        dmk(35) = 156
        dmk2(35) = 0
        hhai(35) = 0

        dmk(36) = 162
        dmk2(36) = 0
        hhai(36) = 0

        dmk(37) = 261
        dmk2(37) = 0
        hhai(37) = 0

        dmk(38) = 263
        dmk2(38) = 0
        hhai(38) = 0

        dmk(39) = 264
        dmk2(39) = 0
        hhai(39) = 0

        ' The zero-count codes are distinct from each other and from every code in slots 1 to 24,
        ' so sdmk labels them without repeating a listed combination.
        dmk(40) = 265
        dmk2(40) = 0
        hhai(40) = 0

        ' Same conversion as in r2163. It also covers the zero-count slots, so slots 25 to 40 get
        ' strings such as "153" even though dmk2 is 0 there.
        For lo = 1 To 40
            sdmk(lo) = dmk(lo).ToString
        Next
    End Sub

    ''' <summary>
    ''' Third loader with the same slot layout. As in r2164, kazz equals the dmk2 total, while r2163
    ''' leaves 217 - 168 = 49 races outside its 40 slots.
    ''' </summary>
    Sub r2165()
        ' The counts add up to 49 again: 4 + 3, ten slots of 2 and twenty-two slots of 1.
        kazz = 49

        aa(1) = 35
        aa(2) = 39
        aa(3) = 8
        aa(4) = 8
        aa(5) = 6
        aa(6) = 4

        dmk(1) = 125
        dmk2(1) = 4
        hhai(1) = 912

        dmk(2) = 215
        dmk2(2) = 3
        hhai(2) = 1970

        dmk(3) = 126
        dmk2(3) = 2
        hhai(3) = 845

        dmk(4) = 132
        dmk2(4) = 2
        hhai(4) = 3370

        dmk(5) = 142
        dmk2(5) = 2
        hhai(5) = 2145

        dmk(6) = 213
        dmk2(6) = 2
        hhai(6) = 4165

        dmk(7) = 214
        dmk2(7) = 2
        hhai(7) = 3330

        dmk(8) = 123
        dmk2(8) = 2
        ' Slots are ordered by dmk2 alone. Among the ten count-2 slots, hhai runs 845, 3370, 2145,
        ' 4165, 3330, 450, and so on, so slot 8 holds the set's lowest nonzero hhai despite its
        ' place in the list.
        hhai(8) = 450

        dmk(9) = 216
        dmk2(9) = 2
        hhai(9) = 1145

        dmk(10) = 235
        dmk2(10) = 2
        hhai(10) = 2990

        dmk(11) = 241
        dmk2(11) = 2
        hhai(11) = 6265

        dmk(12) = 426
        dmk2(12) = 2
        hhai(12) = 4570

        dmk(13) = 156
        dmk2(13) = 1
        hhai(13) = 1460

        dmk(14) = 162
        dmk2(14) = 1
        hhai(14) = 7040

        dmk(15) = 163
        dmk2(15) = 1
        hhai(15) = 5920

        dmk(16) = 236
        dmk2(16) = 1
        hhai(16) = 2560


        dmk(17) = 124
        dmk2(17) = 1
        hhai(17) = 6060

        dmk(18) = 245
        dmk2(18) = 1
        hhai(18) = 7260

        dmk(19) = 246
        dmk2(19) = 1
        hhai(19) = 4580

        dmk(20) = 256
        dmk2(20) = 1
        hhai(20) = 2560

        dmk(21) = 263
        dmk2(21) = 1
        hhai(21) = 4330

        dmk(22) = 265
        dmk2(22) = 1
        hhai(22) = 3470

        dmk(23) = 312
        dmk2(23) = 1
        hhai(23) = 2540

        dmk(24) = 351
        dmk2(24) = 1
        hhai(24) = 8320

        dmk(25) = 362
        dmk2(25) = 1
        hhai(25) = 34330

        dmk(26) = 364
        dmk2(26) = 1
        hhai(26) = 10400

        dmk(27) = 421
        dmk2(27) = 1
        hhai(27) = 15690

        dmk(28) = 423
        dmk2(28) = 1
        hhai(28) = 23600

        dmk(29) = 154
        dmk2(29) = 1
        hhai(29) = 2900

        dmk(30) = 514
        dmk2(30) = 1
        hhai(30) = 17450

        dmk(31) = 521
        dmk2(31) = 1
        ' Within the count-1 group (slots 13 to 34), hhai ranges from 1460 to 49370, and nothing
        ' in this method links hhai to dmk2.
        hhai(31) = 46720

        dmk(32) = 542
        dmk2(32) = 1
        hhai(32) = 35960

        dmk(33) = 625
        dmk2(33) = 1
        hhai(33) = 9160

        dmk(34) = 653
        dmk2(34) = 1
        hhai(34) = 49370

        ' Slots 35 to 40 are zero-count fill, so all 40 slots stay assigned.
        dmk(35) = 254
        dmk2(35) = 0
        hhai(35) = 0

        dmk(36) = 165
        dmk2(36) = 0
        hhai(36) = 0

        dmk(37) = 261
        dmk2(37) = 0
        hhai(37) = 0

        dmk(38) = 145
        dmk2(38) = 0
        hhai(38) = 0

        dmk(39) = 264
        dmk2(39) = 0
        hhai(39) = 0

        dmk(40) = 146
        dmk2(40) = 0
        hhai(40) = 0

        ' This loop must stay after slot 40 is set. It rewrites all 40 sdmk entries, including the
        ' six zero-count fill slots 35 to 40.
        For lo = 1 To 40
            sdmk(lo) = dmk(lo).ToString
        Next
    End Sub

End Class
