Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills one preset set. Entry i of dmk, dmk2 and hhai belongs together. For example,
    ''' combination 124 occurred 13 times out of kazz = 94 races, about 13.8%, with payout 901.
    ''' Every set writes all 40 entries and all six aa values, so switching sets leaves nothing
    ''' behind from the previous one. A new set must do the same.
    ''' </summary>
    Sub r1234()
        ' kazz is written before the arrays, and every count below stays within it. In this set
        ' the largest count, 13, against 94 gives the share worked in the summary.
        kazz = 94
        ' In this set the six lane values sum to 67+15+9+5+2+2 = 100.
        aa(1) = 67
        aa(2) = 15
        aa(3) = 9
        aa(4) = 5
        aa(5) = 2
        aa(6) = 2
        ' Entries are listed in descending order of dmk2, and ties follow no fixed order. In this
        ' set the counts of all 40 entries sum to 94, which equals kazz.
        dmk(1) = 124
        ' The three arrays are parallel. Moving an entry means moving its dmk, dmk2 and hhai lines
        ' together. Otherwise a count or payout ends up paired with the wrong combination.
        dmk2(1) = 13
        hhai(1) = 901
        ' Each dmk value here is three distinct digits from 1 to 6, which matches the six indices
        ' of aa. Within a set no value repeats, so a new entry should not duplicate one already
        ' listed.
        dmk(2) = 123
        dmk2(2) = 11
        hhai(2) = 1089
        dmk(3) = 132
        dmk2(3) = 8
        hhai(3) = 1511
        dmk(4) = 142
        dmk2(4) = 6
        hhai(4) = 1701
        dmk(5) = 134
        dmk2(5) = 4
        hhai(5) = 1370
        dmk(6) = 125
        dmk2(6) = 4
        hhai(6) = 1690
        dmk(7) = 143
        dmk2(7) = 3
        hhai(7) = 1956
        dmk(8) = 154
        dmk2(8) = 3
        hhai(8) = 5056
        dmk(9) = 213
        dmk2(9) = 3
        hhai(9) = 4053
        dmk(10) = 214
        dmk2(10) = 3
        hhai(10) = 4926
        dmk(11) = 324
        dmk2(11) = 3
        hhai(11) = 7826

        ' Entries 12 to 16 all have a count of 2. They may be reordered among themselves without
        ' breaking the descending order, as long as each triple moves as one.
        dmk(12) = 152
        dmk2(12) = 2
        hhai(12) = 1955
        dmk(13) = 163
        dmk2(13) = 2
        hhai(13) = 8885
        dmk(14) = 234
        dmk2(14) = 2
        hhai(14) = 4120
        dmk(15) = 164
        dmk2(15) = 2
        hhai(15) = 3400
        dmk(16) = 431
        dmk2(16) = 2
        hhai(16) = 15665

        ' From here to entry 39 every count is 1, which makes 23 entries. Their payouts follow no
        ' order, from 570 at entry 22 to 137090 at entry 36.
        dmk(17) = 153
        dmk2(17) = 1
        hhai(17) = 1890
        dmk(18) = 126
        dmk2(18) = 1
        hhai(18) = 2590
        dmk(19) = 215
        dmk2(19) = 1
        hhai(19) = 3060
        dmk(20) = 231
        dmk2(20) = 1
        hhai(20) = 13180
        dmk(21) = 156
        dmk2(21) = 1
        hhai(21) = 5370
        dmk(22) = 235
        dmk2(22) = 1
        hhai(22) = 570
        dmk(23) = 243
        dmk2(23) = 1
        hhai(23) = 3120
        dmk(24) = 245
        dmk2(24) = 1
        hhai(24) = 3850
        dmk(25) = 256
        dmk2(25) = 1
        hhai(25) = 33790
        dmk(26) = 312
        dmk2(26) = 1
        hhai(26) = 5410
        dmk(27) = 314
        dmk2(27) = 1
        hhai(27) = 2630
        dmk(28) = 315
        dmk2(28) = 1
        hhai(28) = 8660

        dmk(29) = 146
        dmk2(29) = 1
        hhai(29) = 17400
        dmk(30) = 326
        dmk2(30) = 1
        hhai(30) = 4990
        dmk(31) = 361
        dmk2(31) = 1
        hhai(31) = 23710
        dmk(32) = 421
        dmk2(32) = 1
        hhai(32) = 8150
        dmk(33) = 135
        dmk2(33) = 1
        hhai(33) = 3230
        dmk(34) = 435
        dmk2(34) = 1
        hhai(34) = 12060
        dmk(35) = 456
        dmk2(35) = 1
        hhai(35) = 15770
        dmk(36) = 524
        dmk2(36) = 1
        hhai(36) = 137090
        dmk(37) = 532
        dmk2(37) = 1
        hhai(37) = 38840
        dmk(38) = 612
        dmk2(38) = 1
        hhai(38) = 2370
        dmk(39) = 614
        dmk2(39) = 1
        hhai(39) = 3400

        ' Count and payout are zero, yet the entry is still written, because the loop below needs
        ' all 40 indices set.
        dmk(40) = 265
        dmk2(40) = 0
        hhai(40) = 0

        ' Calling ToString on a String element throws if it is Nothing, so every index from 1 to
        ' 40 must be assigned before this loop.
        For a = 1 To 40
            ' Each sdmk slot gets the text form of the matching dmk value, so 124 becomes "124".
            ' Because the loop runs after every assignment, the text matches the numbers this set
            ' just wrote.
            sdmk(a) = dmk(a).ToString
        Next
    End Sub
    ''' <summary>
    ''' This set has the same layout as r1234 over a larger sample. Counts fall from 41 at entry 1
    ''' to 2 at entry 40, and the lane values sum to 61+17+9+7+4+2 = 100.
    ''' </summary>
    Sub r1235()
        ' Here the 40 listed counts sum to 267 of the 308 races, so the list does not account for
        ' every race.
        kazz = 308
        aa(1) = 61
        aa(2) = 17
        aa(3) = 9
        aa(4) = 7
        aa(5) = 4
        aa(6) = 2
        dmk(1) = 123
        ' The top entry's share is 41/308, about 13.3%. That is close to r1234's top share, though
        ' the sample is more than three times larger.
        dmk2(1) = 41
        hhai(1) = 982
        dmk(2) = 125
        dmk2(2) = 17
        hhai(2) = 1377
        dmk(3) = 124
        dmk2(3) = 16
        hhai(3) = 1801
        dmk(4) = 132
        dmk2(4) = 16
        hhai(4) = 1753
        dmk(5) = 136
        dmk2(5) = 16
        hhai(5) = 3301
        dmk(6) = 134
        dmk2(6) = 15
        hhai(6) = 2535
        dmk(7) = 135
        dmk2(7) = 14
        hhai(7) = 1887
        dmk(8) = 143
        dmk2(8) = 10
        hhai(8) = 2959
        dmk(9) = 142
        dmk2(9) = 9
        hhai(9) = 2208
        dmk(10) = 213
        dmk2(10) = 9
        hhai(10) = 2093

        ' The blank lines group entries loosely and do not mark count boundaries. This group holds
        ' counts 7, 7, 7, 6 and 5, so the descending-count rule has to be checked by value, not by
        ' block.
        dmk(11) = 152
        dmk2(11) = 7
        hhai(11) = 2308
        dmk(12) = 126
        dmk2(12) = 7
        hhai(12) = 3014
        dmk(13) = 215
        dmk2(13) = 7
        hhai(13) = 3735
        dmk(14) = 216
        dmk2(14) = 6
        hhai(14) = 5878
        dmk(15) = 214
        dmk2(15) = 5
        hhai(15) = 4970

        dmk(16) = 156
        dmk2(16) = 5
        hhai(16) = 7052

        dmk(17) = 145
        dmk2(17) = 5
        hhai(17) = 3446

        dmk(18) = 231
        dmk2(18) = 5
        hhai(18) = 6646

        dmk(19) = 234
        dmk2(19) = 5
        hhai(19) = 11546

        ' Entries 20 and 21 both count 4. After them, counts of 3 and then 2 fill the rest, and
        ' 308 minus the 267 listed leaves 41 races outside these 40 slots.
        dmk(20) = 162
        dmk2(20) = 4
        hhai(20) = 7472
        dmk(21) = 341
        dmk2(21) = 4
        hhai(21) = 12072

        dmk(22) = 241
        dmk2(22) = 3
        hhai(22) = 13886
        dmk(23) = 265
        dmk2(23) = 3
        hhai(23) = 35663
        dmk(24) = 324
        dmk2(24) = 3
        hhai(24) = 19360
        dmk(25) = 154
        dmk2(25) = 3
        hhai(25) = 5166
        dmk(26) = 416
        dmk2(26) = 3
        hhai(26) = 37463
        dmk(27) = 421
        dmk2(27) = 3
        hhai(27) = 6936

        ' Thirteen entries, 28 through 40, all count 2, which adds 26 to the 267 listed.
        dmk(28) = 314
        dmk2(28) = 2
        hhai(28) = 7010
        dmk(29) = 315
        dmk2(29) = 2
        hhai(29) = 3075
        dmk(30) = 243
        dmk2(30) = 2
        hhai(30) = 36110
        dmk(31) = 253
        dmk2(31) = 2
        hhai(31) = 20760
        dmk(32) = 351
        dmk2(32) = 2
        hhai(32) = 6810
        dmk(33) = 412
        dmk2(33) = 2
        hhai(33) = 6330
        dmk(34) = 413
        dmk2(34) = 2
        hhai(34) = 11680
        dmk(35) = 415
        dmk2(35) = 2
        hhai(35) = 8385
        dmk(36) = 153
        dmk2(36) = 2
        hhai(36) = 3880
        dmk(37) = 312
        dmk2(37) = 2
        hhai(37) = 2870
        dmk(38) = 465
        dmk2(38) = 2
        hhai(38) = 12610
        dmk(39) = 512
        dmk2(39) = 2
        hhai(39) = 4165

        ' Unlike r1234's final slot, entry 40 here has a nonzero count and payout, so all 40 slots
        ' hold listed combinations.
        dmk(40) = 521
        dmk2(40) = 2
        hhai(40) = 6620
        ' This loop must stay after entry 40 is assigned. If it ran earlier, sdmk(40) would take
        ' the dmk(40) value left over from whichever set ran before.
        For a = 1 To 40
            sdmk(a) = dmk(a).ToString
        Next
    End Sub
    ''' <summary>
    ''' kazz is 253 here, and entry 1 is 132 rather than 123. Order follows dmk2, where 23 beats 22,
    ''' not the combination value.
    ''' </summary>
    Sub r1236()
        ' Here the 40 listed counts sum to 212 of the 253 races.
        kazz = 253
        aa(1) = 61
        aa(2) = 14
        aa(3) = 9
        aa(4) = 5
        aa(5) = 6
        aa(6) = 4
        dmk(1) = 132
        dmk2(1) = 23
        hhai(1) = 2270
        dmk(2) = 123
        dmk2(2) = 22
        hhai(2) = 793
        dmk(3) = 124
        dmk2(3) = 18
        hhai(3) = 1317
        dmk(4) = 125
        dmk2(4) = 14
        hhai(4) = 2215
        dmk(5) = 136
        dmk2(5) = 10
        hhai(5) = 2635
        dmk(6) = 142
        dmk2(6) = 9
        hhai(6) = 4598
        dmk(7) = 213
        dmk2(7) = 9
        hhai(7) = 2427
        dmk(8) = 143
        dmk2(8) = 8
        hhai(8) = 1746
        dmk(9) = 134
        dmk2(9) = 8
        hhai(9) = 1970
        dmk(10) = 162
        dmk2(10) = 7
        hhai(10) = 3570
        dmk(11) = 126
        dmk2(11) = 7
        hhai(11) = 1584
        dmk(12) = 135
        dmk2(12) = 6
        hhai(12) = 3310
        dmk(13) = 163
        dmk2(13) = 5
        hhai(13) = 2334
        dmk(14) = 312
        dmk2(14) = 5
        hhai(14) = 5608
        dmk(15) = 145
        dmk2(15) = 4
        ' Payout does not follow count. Entry 15 has a count of 4 yet pays 13652, while entry 2,
        ' with 22, pays 793.
        hhai(15) = 13652
        dmk(16) = 152
        dmk2(16) = 3
        hhai(16) = 3376
        dmk(17) = 214
        dmk2(17) = 3
        hhai(17) = 2423
        dmk(18) = 216
        dmk2(18) = 3
        hhai(18) = 2280
        dmk(19) = 231
        dmk2(19) = 3
        hhai(19) = 2986

        dmk(20) = 235
        dmk2(20) = 3
        hhai(20) = 3383
        dmk(21) = 241
        dmk2(21) = 3
        hhai(21) = 4956
        dmk(22) = 253
        dmk2(22) = 3
        hhai(22) = 15076
        dmk(23) = 153
        dmk2(23) = 3
        hhai(23) = 4490
        dmk(24) = 316
        dmk2(24) = 3
        hhai(24) = 5193
        dmk(25) = 513
        dmk2(25) = 3
        hhai(25) = 22220
        dmk(26) = 164
        dmk2(26) = 2
        hhai(26) = 4035
        dmk(27) = 263
        dmk2(27) = 2
        hhai(27) = 5030
        dmk(28) = 146
        dmk2(28) = 2
        hhai(28) = 4010
        dmk(29) = 156
        dmk2(29) = 2
        hhai(29) = 6005
        dmk(30) = 342
        dmk2(30) = 2
        hhai(30) = 16005
        dmk(31) = 346
        dmk2(31) = 2
        hhai(31) = 1215
        dmk(32) = 352
        dmk2(32) = 2
        hhai(32) = 11060

        dmk(33) = 415
        dmk2(33) = 2
        hhai(33) = 9330
        dmk(34) = 416
        dmk2(34) = 2
        hhai(34) = 5280
        dmk(35) = 215
        dmk2(35) = 2
        hhai(35) = 7670
        dmk(36) = 514
        dmk2(36) = 2
        hhai(36) = 8255
        dmk(37) = 612
        dmk2(37) = 2
        hhai(37) = 5530

        ' Only three entries, 38 to 40, count 1 here, against 23 in r1234. 253 minus the 212
        ' listed leaves 41 races outside the list.
        dmk(38) = 325
        dmk2(38) = 1
        hhai(38) = 5340
        dmk(39) = 326
        dmk2(39) = 1
        hhai(39) = 4510
        dmk(40) = 341
        dmk2(40) = 1
        hhai(40) = 6240
        ' Because sdmk is rebuilt from dmk at the end of the set, only dmk needs editing when an
        ' entry changes. Entry 40's 341 becomes "341".
        For a = 1 To 40
            sdmk(a) = dmk(a).ToString
        Next
    End Sub
End Class
