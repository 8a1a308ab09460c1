Partial Public Class Form2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads one fixed table. r6451, r6452 and r6453 each overwrite kazz, aa(1..6) and entries
    ''' 1..40 of dmk, dmk2, hhai and sdmk. Switching tables therefore leaves nothing behind from the
    ''' previous one.
    ''' </summary>
    Sub r6451()
        kazz = 142
        ' The six aa values total 99 here, 98 in r6452 and 100 in r6453. None of these totals
        ' matches kazz.
        aa(1) = 19
        ' Only indexes 1 to 6 of aa are written, here and in the other two tables, so aa(0) and
        ' anything beyond aa(6) keep whatever value they held before the call.
        aa(2) = 11
        aa(3) = 11
        aa(4) = 31
        aa(5) = 8
        aa(6) = 19
        ' In every table, each dmk entry is three distinct digits from 1 to 6, and no entry
        ' repeats. Rows run in non-increasing dmk2 order, here 5, 5, 4, ... 2.
        dmk(1) = 415
        ' Each row is one index written across three parallel arrays, dmk, dmk2 and hhai, so the
        ' three only stay matched because every block fills all three at the same index.
        dmk2(1) = 5
        hhai(1) = 4576

        dmk(2) = 654
        dmk2(2) = 5
        hhai(2) = 4926

        dmk(3) = 416
        dmk2(3) = 4
        hhai(3) = 6752

        dmk(4) = 431
        dmk2(4) = 4
        ' hhai does not follow any order within a dmk2 group. Rows 3 to 7 all have dmk2 4 but hold
        ' 6752, 10885, 10627, 4530 and 7970, so the largest hhai must be found by scanning, not by
        ' position.
        hhai(4) = 10885

        dmk(5) = 435
        dmk2(5) = 4
        hhai(5) = 10627

        dmk(6) = 462
        dmk2(6) = 4
        hhai(6) = 4530

        dmk(7) = 216
        dmk2(7) = 4
        hhai(7) = 7970

        dmk(8) = 126
        dmk2(8) = 3
        hhai(8) = 10520

        dmk(9) = 136
        dmk2(9) = 3
        hhai(9) = 8026

        dmk(10) = 425
        dmk2(10) = 3
        hhai(10) = 6513

        dmk(11) = 164
        dmk2(11) = 3
        hhai(11) = 4496

        dmk(12) = 165
        dmk2(12) = 3
        hhai(12) = 4623

        dmk(13) = 456
        dmk2(13) = 3
        hhai(13) = 1576

        dmk(14) = 461
        dmk2(14) = 3
        hhai(14) = 4110

        dmk(15) = 215
        dmk2(15) = 3
        hhai(15) = 31366

        dmk(16) = 463
        dmk2(16) = 3
        hhai(16) = 3630

        dmk(17) = 465
        dmk2(17) = 3
        hhai(17) = 1646

        dmk(18) = 543
        dmk2(18) = 3
        hhai(18) = 29420

        dmk(19) = 635
        dmk2(19) = 3
        hhai(19) = 14616

        dmk(20) = 645
        dmk2(20) = 3
        hhai(20) = 2020

        dmk(21) = 652
        dmk2(21) = 3
        hhai(21) = 4970

        dmk(22) = 125
        dmk2(22) = 3
        hhai(22) = 3560

        dmk(23) = 163
        dmk2(23) = 2
        hhai(23) = 2410

        dmk(24) = 245
        dmk2(24) = 2
        hhai(24) = 13780

        dmk(25) = 256
        dmk2(25) = 2
        hhai(25) = 8925

        dmk(26) = 316
        dmk2(26) = 2
        hhai(26) = 13395

        dmk(27) = 354
        dmk2(27) = 2
        hhai(27) = 21415

        dmk(28) = 356
        dmk2(28) = 2
        hhai(28) = 20990

        dmk(29) = 362
        dmk2(29) = 2
        ' Row 29 holds this table's largest hhai, 43290 for dmk 362, ahead of 31366 at row 15,
        ' even though its dmk2 of 2 is the lowest value used here.
        hhai(29) = 43290

        dmk(30) = 364
        dmk2(30) = 2
        hhai(30) = 11435

        dmk(31) = 546
        dmk2(31) = 2
        hhai(31) = 3825

        dmk(32) = 564
        dmk2(32) = 2
        hhai(32) = 1465

        dmk(33) = 614
        dmk2(33) = 2
        hhai(33) = 5520

        dmk(34) = 134
        dmk2(34) = 2
        hhai(34) = 1655

        dmk(35) = 641
        dmk2(35) = 2
        hhai(35) = 2485

        dmk(36) = 642
        dmk2(36) = 2
        hhai(36) = 8690

        dmk(37) = 124
        dmk2(37) = 2
        hhai(37) = 6125

        dmk(38) = 651
        dmk2(38) = 2
        hhai(38) = 5990

        dmk(39) = 146
        dmk2(39) = 2
        hhai(39) = 1475

        dmk(40) = 653
        dmk2(40) = 2
        ' Row 40 is the last row written. Index 0 and any index above 40 in dmk, dmk2, hhai and
        ' sdmk are not touched here or in the other two tables.
        hhai(40) = 27375

        ' This copy must stay after all forty dmk assignments, or sdmk would hold stale text.
        ' Afterwards sdmk matches dmk entry for entry, e.g. sdmk(1) = "415".
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads the second table the same way as r6451, rewriting the same index ranges. Its dmk2
    ''' values fall from 3 to 0: row 1 alone has 3, rows 2 to 9 have 2, rows 10 to 39 have 1 and row
    ''' 40 has 0.
    ''' </summary>
    Sub r6452()
        kazz = 49
        aa(1) = 14
        aa(2) = 24
        aa(3) = 6
        aa(4) = 18
        aa(5) = 14
        aa(6) = 22
        ' The same index names a different dmk in each table. For example, dmk(1) is 415 after
        ' r6451, 416 here and 456 after r6453, so an index saved before switching tables no longer
        ' refers to the same entry.
        dmk(1) = 416
        dmk2(1) = 3
        hhai(1) = 4260

        dmk(2) = 213
        dmk2(2) = 2
        hhai(2) = 4180

        dmk(3) = 245
        dmk2(3) = 2
        hhai(3) = 2260

        dmk(4) = 132
        dmk2(4) = 2
        hhai(4) = 2610

        dmk(5) = 426
        dmk2(5) = 2
        hhai(5) = 14600

        dmk(6) = 465
        dmk2(6) = 2
        hhai(6) = 6070

        dmk(7) = 546
        dmk2(7) = 2
        hhai(7) = 7110

        dmk(8) = 614
        dmk2(8) = 2
        hhai(8) = 3255

        dmk(9) = 642
        dmk2(9) = 2
        hhai(9) = 5355

        dmk(10) = 241
        dmk2(10) = 1
        hhai(10) = 9640

        dmk(11) = 243
        dmk2(11) = 1
        hhai(11) = 6240

        dmk(12) = 156
        dmk2(12) = 1
        hhai(12) = 12800

        dmk(13) = 253
        dmk2(13) = 1
        hhai(13) = 1140

        dmk(14) = 256
        dmk2(14) = 1
        hhai(14) = 1300

        dmk(15) = 264
        dmk2(15) = 1
        hhai(15) = 1150

        dmk(16) = 265
        dmk2(16) = 1
        hhai(16) = 2120

        dmk(17) = 315
        dmk2(17) = 1
        ' Row 17 has this table's largest hhai, 49250 for dmk 315, ahead of 44020 at row 29 and
        ' 33290 at row 21.
        hhai(17) = 49250

        dmk(18) = 342
        dmk2(18) = 1
        hhai(18) = 4390

        dmk(19) = 356
        dmk2(19) = 1
        hhai(19) = 6640

        dmk(20) = 162
        dmk2(20) = 1
        hhai(20) = 2830

        dmk(21) = 163
        dmk2(21) = 1
        hhai(21) = 33290

        dmk(22) = 461
        dmk2(22) = 1
        hhai(22) = 1910

        dmk(23) = 462
        dmk2(23) = 1
        hhai(23) = 5790

        dmk(24) = 164
        dmk2(24) = 1
        hhai(24) = 2970

        dmk(25) = 531
        dmk2(25) = 1
        hhai(25) = 18240

        dmk(26) = 534
        dmk2(26) = 1
        hhai(26) = 1790

        dmk(27) = 543
        dmk2(27) = 1
        hhai(27) = 20310

        dmk(28) = 145
        dmk2(28) = 1
        hhai(28) = 2740

        dmk(29) = 562
        dmk2(29) = 1
        hhai(29) = 44020

        dmk(30) = 563
        dmk2(30) = 1
        hhai(30) = 13530

        dmk(31) = 215
        dmk2(31) = 1
        hhai(31) = 6770

        dmk(32) = 624
        dmk2(32) = 1
        hhai(32) = 2490

        dmk(33) = 625
        dmk2(33) = 1
        hhai(33) = 7860

        dmk(34) = 631
        dmk2(34) = 1
        hhai(34) = 5060

        dmk(35) = 634
        dmk2(35) = 1
        hhai(35) = 11750

        dmk(36) = 641
        dmk2(36) = 1
        hhai(36) = 5130

        dmk(37) = 235
        dmk2(37) = 1
        hhai(37) = 14740

        dmk(38) = 651
        dmk2(38) = 1
        hhai(38) = 6300

        dmk(39) = 654
        dmk2(39) = 1
        hhai(39) = 2690

        ' dmk2 can be 0, so a listed entry does not guarantee a nonzero dmk2.
        dmk(40) = 125
        dmk2(40) = 0
        hhai(40) = 5555

        ' The copy takes every row regardless of dmk2, so sdmk(40) becomes "125" even though
        ' dmk2(40) is 0.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads the third table, again rewriting the same index ranges. It is the only table whose
    ''' dmk2 values go above 5, and its hhai values stay between 2020 and 12888.
    ''' </summary>
    Sub r6453()
        kazz = 503
        aa(1) = 15
        aa(2) = 9
        aa(3) = 15
        aa(4) = 27
        aa(5) = 10
        aa(6) = 24
        ' Here dmk2 reaches two digits, 14 down to 5. Because these are stored as strings, a text
        ' comparison puts "14" before "5", while a numeric one does the reverse.
        dmk(1) = 456
        ' Group sizes run as follows: 1 row at 14, 5 at 13, 2 at 12, 1 at 11, 2 at 10, 3 at 9, 3
        ' at 8, 8 at 7, 8 at 6 and 7 at 5, forty rows in all.
        dmk2(1) = 14
        hhai(1) = 2651

        dmk(2) = 416
        dmk2(2) = 13
        hhai(2) = 5770

        dmk(3) = 364
        dmk2(3) = 13
        hhai(3) = 7324

        dmk(4) = 461
        dmk2(4) = 13
        hhai(4) = 4550

        dmk(5) = 463
        dmk2(5) = 13
        hhai(5) = 3273

        dmk(6) = 645
        dmk2(6) = 13
        ' This row repeats the pair from row 20 of r6451 exactly, dmk 645 with hhai 2020. However,
        ' dmk2 is 13 here and 3 there, so a dmk2 value belongs to its table, not to the dmk value.
        hhai(6) = 2020

        dmk(7) = 634
        dmk2(7) = 12
        hhai(7) = 4699

        dmk(8) = 436
        dmk2(8) = 12
        hhai(8) = 6364

        dmk(9) = 465
        dmk2(9) = 11
        hhai(9) = 3275

        dmk(10) = 643
        dmk2(10) = 10
        hhai(10) = 3858

        dmk(11) = 641
        dmk2(11) = 10
        hhai(11) = 3868

        dmk(12) = 346
        dmk2(12) = 9
        hhai(12) = 7728

        dmk(13) = 536
        dmk2(13) = 9
        hhai(13) = 11636

        dmk(14) = 654
        dmk2(14) = 9
        hhai(14) = 3095

        dmk(15) = 564
        dmk2(15) = 8
        hhai(15) = 7703

        dmk(16) = 163
        dmk2(16) = 8
        hhai(16) = 4393

        dmk(17) = 435
        dmk2(17) = 8
        hhai(17) = 8386

        dmk(18) = 614
        dmk2(18) = 7
        hhai(18) = 4461

        dmk(19) = 452
        dmk2(19) = 7
        hhai(19) = 9774

        dmk(20) = 635
        dmk2(20) = 7
        hhai(20) = 6825

        dmk(21) = 453
        dmk2(21) = 7
        hhai(21) = 7767

        dmk(22) = 164
        dmk2(22) = 7
        hhai(22) = 6245

        dmk(23) = 561
        dmk2(23) = 7
        hhai(23) = 9932

        dmk(24) = 653
        dmk2(24) = 7
        hhai(24) = 5448

        dmk(25) = 145
        dmk2(25) = 7
        hhai(25) = 10575

        dmk(26) = 352
        dmk2(26) = 6
        hhai(26) = 11596

        dmk(27) = 345
        dmk2(27) = 6
        hhai(27) = 6990

        dmk(28) = 462
        dmk2(28) = 6
        hhai(28) = 6765

        dmk(29) = 415
        dmk2(29) = 6
        hhai(29) = 6513

        dmk(30) = 651
        dmk2(30) = 6
        hhai(30) = 3435

        dmk(31) = 652
        dmk2(31) = 6
        hhai(31) = 4046

        dmk(32) = 624
        dmk2(32) = 6
        hhai(32) = 3618

        dmk(33) = 123
        dmk2(33) = 6
        hhai(33) = 5443

        dmk(34) = 162
        dmk2(34) = 5
        hhai(34) = 10708

        dmk(35) = 642
        dmk2(35) = 5
        ' Row 35 holds this table's largest hhai, 12888 for dmk 642, although it sits in the
        ' lowest dmk2 group.
        hhai(35) = 12888

        dmk(36) = 615
        dmk2(36) = 5
        hhai(36) = 5190

        dmk(37) = 135
        dmk2(37) = 5
        hhai(37) = 9058

        dmk(38) = 631
        dmk2(38) = 5
        hhai(38) = 6930

        dmk(39) = 632
        dmk2(39) = 5
        hhai(39) = 9294

        dmk(40) = 563
        dmk2(40) = 5
        hhai(40) = 3080

        ' Each loader ends with the same loop, so whichever of r6451, r6452 or r6453 runs last
        ' decides all forty sdmk strings. Here sdmk(1) becomes "456" and sdmk(40) becomes "563".
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

End Class
