' Loads one of three fixed tables into fields the form shares with its other code: a count in
' kazz, six values in aa(1) to aa(6), and forty rows held in the parallel arrays dmk, dmk2 and
' hhai, where one index ties a dmk code to its dmk2 and hhai values. Each of r6351, r6352 and
' r6354 writes every one of those slots, so whichever ran last fully decides the contents and no
' row from an earlier call survives. Each ends by rebuilding sdmk, the text form of dmk, so sdmk
' only matches dmk after one of these has run. Index 0 of every array is never written.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the first table, whose rows are ordered by dmk2 from high to low (10 down to 2) rather
    ''' than by dmk or hhai, so reading rows in index order meets the largest dmk2 values first.
    ''' </summary>
    Sub r6351()

        ' kazz differs per table, but every table still writes exactly forty rows, so kazz does
        ' not bound the sdmk loop below.
        kazz = 235
        ' All six aa slots are overwritten together, so after any table load none of them keeps a
        ' value from the previous table.
        aa(1) = 28
        aa(2) = 6
        aa(3) = 29
        aa(4) = 5
        aa(5) = 11
        aa(6) = 20


        ' Each row is three assignments at one index, and within each table no dmk code repeats,
        ' so a search by dmk finds at most one row. Adding or removing a row means changing all
        ' three arrays and the loop bound of 40 together, or dmk, dmk2 and hhai fall out of step.
        ' The arrays must reach index 40, or these assignments throw IndexOutOfRangeException.
        dmk(1) = 316
        dmk2(1) = 10
        hhai(1) = 2977
        dmk(2) = 365
        dmk2(2) = 10
        hhai(2) = 3218
        dmk(3) = 162
        dmk2(3) = 7
        hhai(3) = 5372
        dmk(4) = 163
        dmk2(4) = 7
        hhai(4) = 3911
        dmk(5) = 134
        dmk2(5) = 6
        hhai(5) = 10578
        ' A code's position and values depend on the table: 635 is row 6 here with dmk2 6 and hhai
        ' 3798, row 4 in r6352 with dmk2 3 and hhai 1196, and row 10 in r6354 with dmk2 2 and hhai
        ' 980.
        dmk(6) = 635
        dmk2(6) = 6
        hhai(6) = 3798
        dmk(7) = 326
        dmk2(7) = 5
        hhai(7) = 6012
        dmk(8) = 354
        dmk2(8) = 5
        hhai(8) = 5806
        dmk(9) = 165
        dmk2(9) = 5
        hhai(9) = 5508
        dmk(10) = 631
        dmk2(10) = 5
        hhai(10) = 1964
        dmk(11) = 634
        dmk2(11) = 5
        hhai(11) = 2720
        dmk(12) = 156
        dmk2(12) = 5
        hhai(12) = 4622
        dmk(13) = 315
        dmk2(13) = 4
        hhai(13) = 2507
        dmk(14) = 136
        dmk2(14) = 4
        hhai(14) = 2445
        dmk(15) = 153
        dmk2(15) = 4
        hhai(15) = 12005
        dmk(16) = 132
        dmk2(16) = 4
        hhai(16) = 2950
        dmk(17) = 356
        dmk2(17) = 4
        hhai(17) = 2345
        dmk(18) = 362
        dmk2(18) = 4
        hhai(18) = 6585
        dmk(19) = 213
        dmk2(19) = 4
        hhai(19) = 13300
        dmk(20) = 516
        dmk2(20) = 4
        hhai(20) = 25517
        dmk(21) = 531
        dmk2(21) = 4
        hhai(21) = 17712
        dmk(22) = 263
        dmk2(22) = 4
        hhai(22) = 18945
        dmk(23) = 312
        dmk2(23) = 4
        hhai(23) = 3722
        dmk(24) = 314
        dmk2(24) = 4
        hhai(24) = 3795
        dmk(25) = 643
        dmk2(25) = 4
        hhai(25) = 7755
        dmk(26) = 142
        dmk2(26) = 3
        hhai(26) = 10876
        dmk(27) = 456
        dmk2(27) = 3
        hhai(27) = 23930
        dmk(28) = 351
        dmk2(28) = 3
        hhai(28) = 2216
        dmk(29) = 126
        dmk2(29) = 3
        hhai(29) = 7570
        dmk(30) = 536
        dmk2(30) = 3
        hhai(30) = 3683
        dmk(31) = 621
        dmk2(31) = 3
        hhai(31) = 11516
        dmk(32) = 125
        dmk2(32) = 3
        hhai(32) = 13596
        dmk(33) = 632
        dmk2(33) = 3
        hhai(33) = 3006
        dmk(34) = 361
        dmk2(34) = 3
        hhai(34) = 2363
        dmk(35) = 324
        dmk2(35) = 3
        hhai(35) = 14830
        dmk(36) = 364
        dmk2(36) = 3
        hhai(36) = 5256
        dmk(37) = 235
        dmk2(37) = 2
        hhai(37) = 21205
        dmk(38) = 512
        dmk2(38) = 2
        hhai(38) = 13630
        dmk(39) = 513
        dmk2(39) = 2
        hhai(39) = 3385
        dmk(40) = 342
        dmk2(40) = 2
        hhai(40) = 5285
        ' Runs only after all forty rows are set, so each sdmk entry mirrors the final dmk; for
        ' example dmk(1) = 316 gives sdmk(1) = "316". Any later direct change to dmk needs this
        ' loop again to keep sdmk matching.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString()
        Next


    End Sub
    ''' <summary>
    ''' Fills the second table in the same layout, again ordered by dmk2 from high to low, here from
    ''' 4 down to 1, with 26 of the 40 rows at dmk2 = 1.
    ''' </summary>
    Sub r6352()

        kazz = 64
        aa(1) = 23
        aa(2) = 19
        aa(3) = 27
        aa(4) = 6
        aa(5) = 9
        aa(6) = 16


        dmk(1) = 362
        dmk2(1) = 4
        hhai(1) = 4012
        dmk(2) = 265
        dmk2(2) = 3
        hhai(2) = 4506
        dmk(3) = 125
        dmk2(3) = 3
        hhai(3) = 3683
        dmk(4) = 635
        dmk2(4) = 3
        hhai(4) = 1196
        dmk(5) = 213
        dmk2(5) = 2
        hhai(5) = 2085
        dmk(6) = 231
        dmk2(6) = 2
        hhai(6) = 9200
        dmk(7) = 235
        dmk2(7) = 2
        hhai(7) = 5575
        dmk(8) = 132
        dmk2(8) = 2
        hhai(8) = 1000
        dmk(9) = 326
        dmk2(9) = 2
        hhai(9) = 2640
        dmk(10) = 356
        dmk2(10) = 2
        hhai(10) = 1395
        dmk(11) = 156
        dmk2(11) = 2
        hhai(11) = 4705
        dmk(12) = 365
        dmk2(12) = 2
        hhai(12) = 2395
        dmk(13) = 452
        dmk2(13) = 2
        hhai(13) = 51015
        dmk(14) = 162
        dmk2(14) = 2
        hhai(14) = 3165
        dmk(15) = 134
        dmk2(15) = 1
        hhai(15) = 2030
        dmk(16) = 256
        dmk2(16) = 1
        hhai(16) = 6230
        dmk(17) = 163
        dmk2(17) = 1
        hhai(17) = 4540
        dmk(18) = 316
        dmk2(18) = 1
        hhai(18) = 2510
        dmk(19) = 324
        dmk2(19) = 1
        hhai(19) = 2740
        dmk(20) = 164
        dmk2(20) = 1
        hhai(20) = 6440
        dmk(21) = 342
        dmk2(21) = 1
        hhai(21) = 30100
        dmk(22) = 346
        dmk2(22) = 1
        hhai(22) = 2790
        dmk(23) = 352
        dmk2(23) = 1
        hhai(23) = 1440
        dmk(24) = 165
        dmk2(24) = 1
        hhai(24) = 14490
        dmk(25) = 361
        dmk2(25) = 1
        hhai(25) = 1550
        dmk(26) = 135
        dmk2(26) = 1
        hhai(26) = 2050
        dmk(27) = 214
        dmk2(27) = 1
        hhai(27) = 5820
        dmk(28) = 415
        dmk2(28) = 1
        hhai(28) = 35180
        dmk(29) = 215
        dmk2(29) = 1
        hhai(29) = 7580
        dmk(30) = 462
        dmk2(30) = 1
        hhai(30) = 64500
        dmk(31) = 512
        dmk2(31) = 1
        hhai(31) = 20700
        dmk(32) = 526
        dmk2(32) = 1
        hhai(32) = 2650
        dmk(33) = 531
        dmk2(33) = 1
        hhai(33) = 13100
        dmk(34) = 543
        dmk2(34) = 1
        hhai(34) = 13640
        dmk(35) = 561
        dmk2(35) = 1
        hhai(35) = 2120
        dmk(36) = 564
        dmk2(36) = 1
        hhai(36) = 6590
        dmk(37) = 613
        dmk2(37) = 1
        hhai(37) = 2600
        dmk(38) = 615
        dmk2(38) = 1
        hhai(38) = 5170
        dmk(39) = 623
        dmk2(39) = 1
        hhai(39) = 770
        dmk(40) = 631
        dmk2(40) = 1
        hhai(40) = 2300
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString()
        Next


    End Sub
    ''' <summary>
    ''' Fills the third table, ordered by dmk2 from 3 down to 0; it is the only one of the three
    ''' tables that contains dmk2 values of 0.
    ''' </summary>
    Sub r6354()

        kazz = 49
        aa(1) = 12
        aa(2) = 6
        aa(3) = 27
        aa(4) = 29
        aa(5) = 6
        aa(6) = 20


        dmk(1) = 436
        dmk2(1) = 3
        hhai(1) = 13086
        dmk(2) = 316
        dmk2(2) = 2
        hhai(2) = 4705
        dmk(3) = 354
        dmk2(3) = 2
        hhai(3) = 10075
        dmk(4) = 356
        dmk2(4) = 2
        hhai(4) = 2855
        dmk(5) = 413
        dmk2(5) = 2
        hhai(5) = 24930
        dmk(6) = 314
        dmk2(6) = 2
        hhai(6) = 2190
        dmk(7) = 456
        dmk2(7) = 2
        hhai(7) = 4850
        dmk(8) = 461
        dmk2(8) = 2
        hhai(8) = 9130
        dmk(9) = 612
        dmk2(9) = 2
        hhai(9) = 9210
        dmk(10) = 635
        dmk2(10) = 2
        hhai(10) = 980
        dmk(11) = 653
        dmk2(11) = 2
        hhai(11) = 8010
        dmk(12) = 134
        dmk2(12) = 1
        hhai(12) = 1360
        dmk(13) = 326
        dmk2(13) = 1
        hhai(13) = 9910
        dmk(14) = 341
        dmk2(14) = 1
        hhai(14) = 3490
        dmk(15) = 135
        dmk2(15) = 1
        hhai(15) = 2520
        dmk(16) = 136
        dmk2(16) = 1
        hhai(16) = 1720
        dmk(17) = 362
        dmk2(17) = 1
        hhai(17) = 9790
        dmk(18) = 365
        dmk2(18) = 1
        hhai(18) = 1170
        dmk(19) = 412
        dmk2(19) = 1
        hhai(19) = 18270
        dmk(20) = 145
        dmk2(20) = 1
        hhai(20) = 8550
        dmk(21) = 415
        dmk2(21) = 1
        hhai(21) = 2790
        dmk(22) = 421
        dmk2(22) = 1
        hhai(22) = 15830
        dmk(23) = 426
        dmk2(23) = 1
        hhai(23) = 6440
        dmk(24) = 431
        dmk2(24) = 1
        hhai(24) = 36810
        dmk(25) = 162
        dmk2(25) = 1
        hhai(25) = 4420
        dmk(26) = 245
        dmk2(26) = 1
        hhai(26) = 4680
        dmk(27) = 263
        dmk2(27) = 1
        hhai(27) = 18680
        dmk(28) = 514
        dmk2(28) = 1
        hhai(28) = 1320
        dmk(29) = 541
        dmk2(29) = 1
        hhai(29) = 31610
        dmk(30) = 561
        dmk2(30) = 1
        hhai(30) = 17060
        dmk(31) = 264
        dmk2(31) = 1
        hhai(31) = 25030
        dmk(32) = 623
        dmk2(32) = 1
        hhai(32) = 9620
        dmk(33) = 624
        dmk2(33) = 1
        hhai(33) = 14150
        dmk(34) = 123
        dmk2(34) = 1
        hhai(34) = 8290
        dmk(35) = 641
        dmk2(35) = 1
        hhai(35) = 9850
        dmk(36) = 651
        dmk2(36) = 1
        hhai(36) = 11390
        dmk(37) = 315
        dmk2(37) = 1
        hhai(37) = 2630
        ' Rows 38 to 40 are the only rows in any table with dmk2 = 0, and all three share one
        ' identical hhai value, so a caller keeping only dmk2 > 0 gets 37 rows from this table.
        dmk(38) = 126
        dmk2(38) = 0
        hhai(38) = 5555
        dmk(39) = 142
        dmk2(39) = 0
        hhai(39) = 5555
        dmk(40) = 265
        dmk2(40) = 0
        hhai(40) = 5555
        ' Rows with dmk2 = 0 still get a text entry, so sdmk covers all forty slots whatever their
        ' dmk2.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString()
        Next


    End Sub
End Class
