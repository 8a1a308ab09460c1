Partial Public Class Form2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads one data set into the shared fields. Every loader writes kazz, aa(1) to aa(6) and all
    ''' 40 slots of dmk, dmk2 and hhai, so calling another loader replaces the whole set. A loader
    ''' that set fewer slots would leave entries from the previous set behind.
    ''' </summary>
    Sub r6132()
        ' The 40 dmk2 counts below add to 235, not to kazz. A ratio dmk2(i) / kazz summed over
        ' every slot therefore gives about 235 / 300 = 0.78 rather than 1.
        kazz = 300
        ' aa uses only slots 1 to 6 and slot 0 is never written. Its six values add to 100 here
        ' but to 99 in r6134 and r6135, so no fixed total can be assumed.
        aa(1) = 40
        aa(2) = 13
        aa(3) = 12
        aa(4) = 8
        aa(5) = 5
        aa(6) = 22

        ' Entries run in order of non-increasing count, so index 1 is the most frequent order.
        ' Here "162" came up 17 times in 300 races, about 5.7%, with a payout of 2063.
        dmk(1) = 162
        ' dmk, dmk2 and hhai are parallel arrays: one index ties a code to its count and its hhai
        ' value. Moving or inserting an entry means changing all three lines together, or the
        ' values drift onto the wrong code.
        dmk2(1) = 17
        hhai(1) = 2063
        dmk(2) = 126
        dmk2(2) = 14
        hhai(2) = 2356
        dmk(3) = 136
        dmk2(3) = 13
        hhai(3) = 1693
        dmk(4) = 163
        dmk2(4) = 12
        hhai(4) = 985
        ' In all three loaders every dmk code is made of three different digits from 1 to 6, such
        ' as 615 here.
        dmk(5) = 615
        dmk2(5) = 11
        hhai(5) = 5390
        dmk(6) = 613
        dmk2(6) = 10
        hhai(6) = 1731
        dmk(7) = 132
        dmk2(7) = 9
        hhai(7) = 2127
        dmk(8) = 123
        dmk2(8) = 8
        hhai(8) = 1927
        dmk(9) = 261
        dmk2(9) = 8
        hhai(9) = 5041
        dmk(10) = 631
        dmk2(10) = 8
        hhai(10) = 3323
        dmk(11) = 164
        dmk2(11) = 7
        hhai(11) = 3951
        dmk(12) = 165
        dmk2(12) = 7
        hhai(12) = 2757
        dmk(13) = 143
        dmk2(13) = 6
        hhai(13) = 3001
        dmk(14) = 612
        dmk2(14) = 6
        hhai(14) = 1635
        dmk(15) = 152
        dmk2(15) = 6
        hhai(15) = 6418
        dmk(16) = 216
        dmk2(16) = 6
        hhai(16) = 4248
        dmk(17) = 231
        dmk2(17) = 6
        hhai(17) = 5908
        dmk(18) = 361
        dmk2(18) = 5
        hhai(18) = 4002
        dmk(19) = 461
        dmk2(19) = 5
        hhai(19) = 5538
        dmk(20) = 621
        dmk2(20) = 5
        hhai(20) = 3696
        dmk(21) = 134
        dmk2(21) = 5
        hhai(21) = 3196
        dmk(22) = 641
        dmk2(22) = 5
        hhai(22) = 15384
        dmk(23) = 316
        dmk2(23) = 4
        hhai(23) = 1832
        dmk(24) = 416
        dmk2(24) = 4
        hhai(24) = 6235
        dmk(25) = 346
        dmk2(25) = 4
        hhai(25) = 25165
        dmk(26) = 125
        dmk2(26) = 3
        hhai(26) = 6320
        dmk(27) = 436
        dmk2(27) = 3
        hhai(27) = 44056
        dmk(28) = 263
        dmk2(28) = 3
        hhai(28) = 6196
        dmk(29) = 516
        dmk2(29) = 3
        hhai(29) = 5990
        dmk(30) = 314
        dmk2(30) = 3
        hhai(30) = 4216
        dmk(31) = 214
        dmk2(31) = 3
        hhai(31) = 7973
        dmk(32) = 614
        dmk2(32) = 3
        hhai(32) = 2826
        dmk(33) = 146
        dmk2(33) = 3
        hhai(33) = 5406
        dmk(34) = 142
        dmk2(34) = 3
        hhai(34) = 10933
        dmk(35) = 362
        dmk2(35) = 3
        hhai(35) = 3063
        dmk(36) = 632
        dmk2(36) = 3
        hhai(36) = 10170
        dmk(37) = 364
        dmk2(37) = 3
        hhai(37) = 9593
        dmk(38) = 645
        dmk2(38) = 3
        ' hhai does not follow the count order. Index 38 has a count of only 3 but holds 66493,
        ' the largest hhai in this set, while index 1 has 2063.
        hhai(38) = 66493
        dmk(39) = 653
        dmk2(39) = 3
        hhai(39) = 5196
        dmk(40) = 512
        ' Index 40 holds the smallest count in this set, 2. The other two loaders end on a count
        ' of 3.
        dmk2(40) = 2
        hhai(40) = 10425

        ' This must run after every dmk entry is set, since it builds sdmk from them. Because dmk
        ' is already String, sdmk(i) ends up with the same text as dmk(i).
        For i = 1 To 40
            ' The loop reads and writes indexes 1 to 40, so dmk and sdmk must both accept index
            ' 40. Slot 0 of each is left untouched.
            sdmk(i) = dmk(i).ToString()
        Next

    End Sub

    ''' <summary>
    ''' Same layout as r6132 for another data set, with 323 races; the most frequent order "613"
    ''' came up 15 times.
    ''' </summary>
    Sub r6134()
        ' Here the 40 dmk2 counts add to 248, against kazz = 323. That is about 0.77, so once more
        ' the table does not account for the whole of kazz.
        kazz = 323
        aa(1) = 41
        aa(2) = 5
        aa(3) = 17
        aa(4) = 12
        aa(5) = 4
        ' In every loader, aa(1) and aa(6) hold the two largest of the six aa values (41 and 20
        ' here).
        aa(6) = 20

        ' Index 1 differs from set to set: 613 here, 162 in r6132 and 163 in r6135. A caller
        ' looking for a given dmk value must search for it instead of relying on a fixed index.
        dmk(1) = 613
        dmk2(1) = 15
        hhai(1) = 1716
        dmk(2) = 163
        dmk2(2) = 13
        hhai(2) = 1500
        dmk(3) = 146
        dmk2(3) = 10
        ' Indexes 3 to 6 all have a count of 10, so their relative order carries no meaning beyond
        ' the order written here.
        hhai(3) = 1736
        dmk(4) = 132
        dmk2(4) = 10
        hhai(4) = 3262
        dmk(5) = 316
        dmk2(5) = 10
        hhai(5) = 4413
        dmk(6) = 135
        dmk2(6) = 10
        hhai(6) = 3777
        dmk(7) = 164
        dmk2(7) = 9
        hhai(7) = 2711
        dmk(8) = 123
        dmk2(8) = 9
        hhai(8) = 4032
        dmk(9) = 136
        dmk2(9) = 9
        hhai(9) = 2135
        dmk(10) = 124
        dmk2(10) = 8
        hhai(10) = 6591
        dmk(11) = 162
        dmk2(11) = 8
        hhai(11) = 2946
        dmk(12) = 416
        dmk2(12) = 8
        hhai(12) = 3746
        dmk(13) = 143
        dmk2(13) = 8
        hhai(13) = 2030
        dmk(14) = 134
        dmk2(14) = 7
        hhai(14) = 2657
        dmk(15) = 126
        dmk2(15) = 7
        hhai(15) = 2398
        dmk(16) = 314
        dmk2(16) = 7
        hhai(16) = 5127
        dmk(17) = 614
        dmk2(17) = 6
        hhai(17) = 4256
        dmk(18) = 615
        dmk2(18) = 6
        hhai(18) = 4608
        dmk(19) = 365
        dmk2(19) = 5
        hhai(19) = 18828
        dmk(20) = 142
        dmk2(20) = 5
        hhai(20) = 5886
        dmk(21) = 315
        dmk2(21) = 5
        hhai(21) = 7008
        dmk(22) = 145
        dmk2(22) = 5
        hhai(22) = 9462
        dmk(23) = 341
        dmk2(23) = 5
        hhai(23) = 4426
        dmk(24) = 631
        dmk2(24) = 5
        hhai(24) = 9448
        dmk(25) = 634
        dmk2(25) = 5
        hhai(25) = 11546
        dmk(26) = 642
        dmk2(26) = 5
        hhai(26) = 19706
        dmk(27) = 153
        dmk2(27) = 4
        hhai(27) = 5037
        dmk(28) = 364
        dmk2(28) = 4
        hhai(28) = 7162
        dmk(29) = 213
        dmk2(29) = 4
        hhai(29) = 13830
        dmk(30) = 231
        dmk2(30) = 4
        hhai(30) = 16375
        dmk(31) = 431
        dmk2(31) = 4
        hhai(31) = 7287
        dmk(32) = 612
        dmk2(32) = 4
        hhai(32) = 3122
        dmk(33) = 421
        dmk2(33) = 3
        hhai(33) = 11420
        dmk(34) = 312
        dmk2(34) = 3
        hhai(34) = 7456
        dmk(35) = 436
        dmk2(35) = 3
        hhai(35) = 8763
        dmk(36) = 461
        dmk2(36) = 3
        hhai(36) = 7606
        dmk(37) = 463
        dmk2(37) = 3
        hhai(37) = 4916
        dmk(38) = 514
        dmk2(38) = 3
        hhai(38) = 35133
        dmk(39) = 342
        dmk2(39) = 3
        hhai(39) = 26830
        dmk(40) = 345
        dmk2(40) = 3
        ' This is the last slot write. After it, all 40 slots of dmk, dmk2 and hhai hold this
        ' set's values.
        hhai(40) = 7493

        For i = 1 To 40
            ' sdmk only matches the current set because this loop runs again. Skipping it would
            ' leave sdmk holding the previous loader's codes while dmk holds this one's.
            sdmk(i) = dmk(i).ToString()
        Next

    End Sub

    ''' <summary>
    ''' Same layout again, with 295 races. Entries with equal counts, such as the two 9s at indexes
    ''' 4 and 5, keep the order in which they are written here.
    ''' </summary>
    Sub r6135()
        ' The 40 dmk2 counts here add to 216, against kazz = 295, about 0.73.
        kazz = 295
        aa(1) = 40
        aa(2) = 7
        aa(3) = 17
        ' aa(2), aa(4) and aa(5) are all 7 in this set, so aa values may repeat.
        aa(4) = 7
        aa(5) = 7
        aa(6) = 21

        ' In this set 613 falls to index 12 with a count of 7, after being index 1 in r6134. The
        ' same code sits at different indexes in different sets.
        dmk(1) = 163
        dmk2(1) = 13
        hhai(1) = 1273
        dmk(2) = 126
        dmk2(2) = 12
        hhai(2) = 3317
        dmk(3) = 136
        dmk2(3) = 10
        hhai(3) = 1819
        dmk(4) = 132
        dmk2(4) = 9
        hhai(4) = 2492
        dmk(5) = 612
        dmk2(5) = 9
        hhai(5) = 4523
        dmk(6) = 316
        dmk2(6) = 8
        hhai(6) = 2390
        dmk(7) = 156
        dmk2(7) = 8
        hhai(7) = 5328
        dmk(8) = 615
        dmk2(8) = 8
        hhai(8) = 4153
        dmk(9) = 165
        dmk2(9) = 7
        hhai(9) = 7511
        dmk(10) = 134
        dmk2(10) = 7
        hhai(10) = 4325
        dmk(11) = 146
        dmk2(11) = 7
        hhai(11) = 4350
        dmk(12) = 613
        dmk2(12) = 7
        hhai(12) = 1355
        dmk(13) = 164
        dmk2(13) = 7
        hhai(13) = 5914
        dmk(14) = 153
        dmk2(14) = 5
        hhai(14) = 5172
        dmk(15) = 341
        dmk2(15) = 5
        hhai(15) = 8638
        dmk(16) = 135
        dmk2(16) = 5
        hhai(16) = 5574
        dmk(17) = 162
        dmk2(17) = 5
        hhai(17) = 1776
        dmk(18) = 315
        dmk2(18) = 5
        hhai(18) = 10808
        dmk(19) = 651
        dmk2(19) = 5
        hhai(19) = 3076
        dmk(20) = 123
        dmk2(20) = 4
        hhai(20) = 2307
        dmk(21) = 365
        dmk2(21) = 4
        hhai(21) = 3525
        dmk(22) = 513
        dmk2(22) = 4
        hhai(22) = 5822
        dmk(23) = 231
        dmk2(23) = 4
        hhai(23) = 7867
        dmk(24) = 314
        dmk2(24) = 4
        hhai(24) = 7045
        dmk(25) = 614
        dmk2(25) = 4
        hhai(25) = 9445
        dmk(26) = 124
        dmk2(26) = 4
        hhai(26) = 2137
        dmk(27) = 631
        dmk2(27) = 4
        hhai(27) = 2447
        dmk(28) = 632
        dmk2(28) = 4
        hhai(28) = 13077
        dmk(29) = 143
        dmk2(29) = 4
        hhai(29) = 2820
        dmk(30) = 653
        dmk2(30) = 4
        hhai(30) = 9605
        dmk(31) = 216
        dmk2(31) = 3
        hhai(31) = 8656
        dmk(32) = 516
        dmk2(32) = 3
        hhai(32) = 8786
        dmk(33) = 125
        dmk2(33) = 3
        hhai(33) = 4090
        dmk(34) = 326
        dmk2(34) = 3
        hhai(34) = 11723
        dmk(35) = 263
        dmk2(35) = 3
        hhai(35) = 13240
        dmk(36) = 345
        dmk2(36) = 3
        ' As in r6132, the largest hhai in the set, 51073 here, belongs to an entry with a count
        ' of only 3.
        hhai(36) = 51073
        dmk(37) = 625
        dmk2(37) = 3
        hhai(37) = 26350
        dmk(38) = 361
        dmk2(38) = 3
        hhai(38) = 2900
        dmk(39) = 152
        dmk2(39) = 3
        hhai(39) = 3553
        dmk(40) = 634
        dmk2(40) = 3
        hhai(40) = 4370

        For i = 1 To 40
            ' This refresh must stay last, after index 40 is written, so that every sdmk slot
            ' reflects this set's dmk values.
            sdmk(i) = dmk(i).ToString()
        Next

    End Sub

End Class
