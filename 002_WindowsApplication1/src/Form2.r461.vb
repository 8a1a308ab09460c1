Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Before this runs, aa must already hold index 6 and the other four arrays index 40, or the
    ''' first out-of-range write throws. Every slot is overwritten, so calling another of these
    ''' routines fully replaces this venue's data.
    ''' </summary>
    Sub r4612()
        ' kazz is the only scalar each routine assigns, and it is set before any array. r4612,
        ' r4613 and r4615 give it 469, 385 and 148.
        kazz = 469
        ' aa(1) to aa(6) here sum to 100 (34+15+7+30+3+11). r4615 also sums to 100, but r4613 sums
        ' to 101, so code that reads these six values cannot count on a fixed total.
        aa(1) = 34
        aa(2) = 15
        aa(3) = 7
        aa(4) = 30
        aa(5) = 3
        aa(6) = 11
        ' These fields are String arrays, so the integers are converted to text such as "142".
        ' That only compiles with Option Strict Off. dmk2 counts never increase as the index
        ' rises, and entries with equal counts follow no further ordering.
        dmk(1) = 142
        ' The three arrays are linked only by a shared index. Entry 1 is dmk 142 with dmk2 23 and
        ' hhai 2313, so sorting or removing entries in one array without the others breaks every
        ' pairing from that point on.
        dmk2(1) = 23
        hhai(1) = 2313

        dmk(2) = 416
        dmk2(2) = 20
        hhai(2) = 1570


        dmk(3) = 124
        dmk2(3) = 19
        hhai(3) = 2310


        dmk(4) = 146
        dmk2(4) = 17
        hhai(4) = 1365


        dmk(5) = 461
        dmk2(5) = 15
        hhai(5) = 2584

        dmk(6) = 412
        dmk2(6) = 13
        hhai(6) = 2581


        dmk(7) = 154
        dmk2(7) = 13
        ' hhai follows no order. Index 7 holds 7019, between 2581 at index 6 and 3226 at index 8.
        ' Entries are ranked by dmk2 alone, so a search on hhai has to scan all 40 slots instead
        ' of stopping early or bisecting.
        hhai(7) = 7019


        dmk(8) = 214
        dmk2(8) = 13
        hhai(8) = 3226

        dmk(9) = 463
        dmk2(9) = 13
        hhai(9) = 5847


        dmk(10) = 162
        dmk2(10) = 11
        hhai(10) = 3060


        dmk(11) = 462
        dmk2(11) = 10
        hhai(11) = 3151


        dmk(12) = 426
        dmk2(12) = 10
        hhai(12) = 3493


        dmk(13) = 134
        dmk2(13) = 9
        hhai(13) = 4227


        dmk(14) = 164
        dmk2(14) = 9
        hhai(14) = 3970


        dmk(15) = 126
        dmk2(15) = 9
        hhai(15) = 2988

        dmk(16) = 143
        dmk2(16) = 8
        hhai(16) = 3230


        dmk(17) = 241
        dmk2(17) = 8
        hhai(17) = 5158


        dmk(18) = 145
        dmk2(18) = 8
        hhai(18) = 3787


        dmk(19) = 123
        dmk2(19) = 8
        hhai(19) = 4016


        dmk(20) = 421
        dmk2(20) = 7
        hhai(20) = 3342


        dmk(21) = 264
        dmk2(21) = 7
        hhai(21) = 11401


        dmk(22) = 215
        dmk2(22) = 7
        hhai(22) = 17308


        dmk(23) = 415
        dmk2(23) = 7
        hhai(23) = 4817


        dmk(24) = 136
        dmk2(24) = 7
        hhai(24) = 16455


        dmk(25) = 614
        dmk2(25) = 7
        hhai(25) = 2761


        dmk(26) = 641
        dmk2(26) = 7
        hhai(26) = 2884


        dmk(27) = 642
        dmk2(27) = 7
        hhai(27) = 8402


        dmk(28) = 213
        dmk2(28) = 6
        hhai(28) = 3418

        dmk(29) = 436
        dmk2(29) = 6
        hhai(29) = 10273


        dmk(30) = 456
        dmk2(30) = 6
        hhai(30) = 2960


        dmk(31) = 216
        dmk2(31) = 5
        hhai(31) = 5626


        dmk(32) = 236
        dmk2(32) = 5
        hhai(32) = 21842

        dmk(33) = 453
        dmk2(33) = 5
        hhai(33) = 23282


        dmk(34) = 135
        dmk2(34) = 5
        hhai(34) = 6302


        dmk(35) = 163
        dmk2(35) = 5
        hhai(35) = 7374


        dmk(36) = 425
        dmk2(36) = 4
        hhai(36) = 8060


        dmk(37) = 234
        dmk2(37) = 4
        hhai(37) = 5807


        dmk(38) = 431
        dmk2(38) = 4
        hhai(38) = 3907


        dmk(39) = 465
        dmk2(39) = 4
        hhai(39) = 6027


        dmk(40) = 514
        dmk2(40) = 4
        ' The last index carries this routine's largest hhai, 31887. Large hhai values therefore
        ' sit among the lowest dmk2 counts rather than near index 1.
        hhai(40) = 31887
        ' sdmk is filled last, giving it the same text as dmk for indexes 1 to 40. Any entry added
        ' above index 40 needs this bound raised and the arrays sized to match.
        For A As Integer = 1 To 40
            sdmk(A) = dmk(A).ToString
        Next
    End Sub
    ''' <summary>
    ''' Same layout as r4612 with another venue's figures. The same array sizes are required, and
    ''' all earlier values are replaced.
    ''' </summary>
    Sub r4613()
        kazz = 385
        ' These six aa values sum to 101 (34+7+14+30+3+13), one more than in r4612 and r4615.
        aa(1) = 34
        aa(2) = 7
        aa(3) = 14
        aa(4) = 30
        aa(5) = 3
        aa(6) = 13
        ' The same dmk value sits at different indexes in different routines. 142 is at index 1 in
        ' r4612, index 7 here and index 10 in r4615, so any lookup has to match the value and
        ' cannot reuse an index taken before another routine ran.
        dmk(1) = 146
        dmk2(1) = 18
        hhai(1) = 1263

        dmk(2) = 416
        dmk2(2) = 17
        hhai(2) = 2402



        dmk(3) = 461
        dmk2(3) = 15
        hhai(3) = 3156


        dmk(4) = 143
        dmk2(4) = 14
        hhai(4) = 2677


        dmk(5) = 134
        dmk2(5) = 12
        hhai(5) = 2356

        dmk(6) = 614
        dmk2(6) = 11
        hhai(6) = 4560


        dmk(7) = 142
        dmk2(7) = 10
        hhai(7) = 4247


        dmk(8) = 413
        dmk2(8) = 9
        hhai(8) = 4136


        dmk(9) = 341
        dmk2(9) = 9
        hhai(9) = 6598


        dmk(10) = 314
        dmk2(10) = 8
        hhai(10) = 2592


        dmk(11) = 436
        dmk2(11) = 8
        hhai(11) = 5312


        dmk(12) = 123
        dmk2(12) = 8
        hhai(12) = 4973

        dmk(13) = 465
        dmk2(13) = 8
        hhai(13) = 4540


        dmk(14) = 164
        dmk2(14) = 8
        hhai(14) = 3267


        dmk(15) = 126
        dmk2(15) = 7
        hhai(15) = 4480

        dmk(16) = 431
        dmk2(16) = 7
        hhai(16) = 5487

        dmk(17) = 163
        dmk2(17) = 7
        hhai(17) = 6415


        dmk(18) = 124
        dmk2(18) = 6
        hhai(18) = 3923

        dmk(19) = 132
        dmk2(19) = 6
        hhai(19) = 4440

        dmk(20) = 412
        dmk2(20) = 6
        hhai(20) = 2535


        dmk(21) = 463
        dmk2(21) = 6
        hhai(21) = 4398


        dmk(22) = 125
        dmk2(22) = 6
        hhai(22) = 11648


        dmk(23) = 312
        dmk2(23) = 6
        hhai(23) = 13331


        dmk(24) = 641
        dmk2(24) = 6
        hhai(24) = 4658


        dmk(25) = 162
        dmk2(25) = 5
        hhai(25) = 5622


        dmk(26) = 415
        dmk2(26) = 5
        hhai(26) = 3826


        dmk(27) = 165
        dmk2(27) = 5
        hhai(27) = 11846


        dmk(28) = 462
        dmk2(28) = 5
        hhai(28) = 3640


        dmk(29) = 643
        dmk2(29) = 5
        hhai(29) = 4900


        ' The set of dmk values changes between routines, not just their order. 243 appears here
        ' and in r4615 but not in r4612, and 264 from r4612 is absent here, so a value looked up
        ' after a switch may not be found at all.
        dmk(30) = 243
        dmk2(30) = 4
        ' hhai(30) = 28402 is the largest in this routine. It sits at a count of 4, while index 1
        ' with the highest count has only 1263.
        hhai(30) = 28402


        dmk(31) = 346
        dmk2(31) = 4
        hhai(31) = 5585


        dmk(32) = 426
        dmk2(32) = 4
        hhai(32) = 5317


        dmk(33) = 145
        dmk2(33) = 4
        hhai(33) = 2960

        dmk(34) = 546
        dmk2(34) = 4
        hhai(34) = 21210


        dmk(35) = 156
        dmk2(35) = 4
        hhai(35) = 11765


        dmk(36) = 621
        dmk2(36) = 4
        hhai(36) = 27557


        dmk(37) = 451
        dmk2(37) = 4
        hhai(37) = 11652


        dmk(38) = 453
        dmk2(38) = 4
        hhai(38) = 24295


        dmk(39) = 456
        ' dmk2 drops to 3 only at the last two indexes, so this routine ends on a lower count than
        ' r4612, whose lowest is 4.
        dmk2(39) = 3
        hhai(39) = 3573

        dmk(40) = 135
        dmk2(40) = 3
        hhai(40) = 5063
        ' The copy must stay after the dmk assignments. If it were moved above them, sdmk would
        ' keep the previous routine's text: after r4612 it would hold "142" at index 1 while
        ' dmk(1) is now 146.
        For A As Integer = 1 To 40
            sdmk(A) = dmk(A).ToString
        Next
    End Sub
    ''' <summary>
    ''' Same layout again. Here kazz is only 148 and many counts are 1 or 2, so averages in hhai
    ''' from later entries rest on very few races.
    ''' </summary>
    Sub r4615()
        ' No routine here writes index 0 of any array, so slot 0 keeps whatever it held before and
        ' all data runs from index 1.
        kazz = 148
        aa(1) = 39
        aa(2) = 5
        aa(3) = 5
        aa(4) = 35
        aa(5) = 8
        aa(6) = 8
        ' 416 leads here with a count of 13, though it sits at index 2 in the other two routines.
        ' Index 1 therefore names a different dmk value depending on which routine ran last.
        dmk(1) = 416
        dmk2(1) = 13
        hhai(1) = 1437

        dmk(2) = 146
        dmk2(2) = 10
        hhai(2) = 1416


        dmk(3) = 461
        dmk2(3) = 6
        ' The count falls from 10 at index 2 to 6 at index 3. That is a steeper drop than either
        ' other routine shows at the same point.
        hhai(3) = 3061


        dmk(4) = 156
        dmk2(4) = 5
        hhai(4) = 4776

        dmk(5) = 143
        dmk2(5) = 5
        hhai(5) = 4498


        dmk(6) = 124
        dmk2(6) = 5
        hhai(6) = 2648


        dmk(7) = 132
        dmk2(7) = 4
        hhai(7) = 2585

        dmk(8) = 145
        dmk2(8) = 4
        hhai(8) = 3997


        dmk(9) = 456
        dmk2(9) = 4
        hhai(9) = 1177

        dmk(10) = 142
        dmk2(10) = 4
        hhai(10) = 1737

        dmk(11) = 465
        dmk2(11) = 4
        hhai(11) = 2907


        dmk(12) = 614
        dmk2(12) = 4
        hhai(12) = 4962


        dmk(13) = 451
        dmk2(13) = 3
        hhai(13) = 4746


        dmk(14) = 412
        dmk2(14) = 3
        hhai(14) = 4823


        dmk(15) = 154
        dmk2(15) = 3
        hhai(15) = 5383


        dmk(16) = 421
        dmk2(16) = 3
        hhai(16) = 9400


        dmk(17) = 436
        dmk2(17) = 3
        hhai(17) = 4173


        dmk(18) = 153
        dmk2(18) = 2
        hhai(18) = 5115

        dmk(19) = 415
        dmk2(19) = 2
        hhai(19) = 1795


        dmk(20) = 126
        dmk2(20) = 2
        hhai(20) = 6640


        dmk(21) = 125
        dmk2(21) = 2
        hhai(21) = 8150


        dmk(22) = 425
        dmk2(22) = 2
        hhai(22) = 6635


        dmk(23) = 426
        dmk2(23) = 2
        hhai(23) = 3285


        dmk(24) = 163
        dmk2(24) = 2
        hhai(24) = 7765


        dmk(25) = 164
        dmk2(25) = 2
        hhai(25) = 7470


        dmk(26) = 453
        dmk2(26) = 2
        hhai(26) = 4965

        dmk(27) = 165
        dmk2(27) = 2
        hhai(27) = 3390


        dmk(28) = 246
        dmk2(28) = 2
        hhai(28) = 18700


        dmk(29) = 263
        dmk2(29) = 2
        ' hhai(29) = 36690 is the largest in this routine, and it comes from an entry with a count
        ' of only 2.
        hhai(29) = 36690


        dmk(30) = 516
        dmk2(30) = 2
        hhai(30) = 6385


        dmk(31) = 546
        dmk2(31) = 2
        hhai(31) = 9090


        dmk(32) = 612
        dmk2(32) = 2
        hhai(32) = 14990


        dmk(33) = 613
        dmk2(33) = 2
        hhai(33) = 10035


        dmk(34) = 315
        dmk2(34) = 2
        hhai(34) = 28870


        ' From index 35 to 40 every dmk2 count is 1. These six entries share one rank and differ
        ' only in dmk and hhai.
        dmk(35) = 214
        dmk2(35) = 1
        hhai(35) = 6420


        dmk(36) = 243
        dmk2(36) = 1
        hhai(36) = 31320


        dmk(37) = 423
        dmk2(37) = 1
        hhai(37) = 7520


        dmk(38) = 134
        dmk2(38) = 1
        hhai(38) = 3250


        dmk(39) = 254
        dmk2(39) = 1
        hhai(39) = 22480


        dmk(40) = 431
        dmk2(40) = 1
        hhai(40) = 18050
        ' This is the same copy as in the other routines. If the arrays are longer than 41 slots,
        ' entries above 40 are not written by any of these routines and are left as they were.
        For A As Integer = 1 To 40
            sdmk(A) = dmk(A).ToString
        Next
    End Sub
End Class
