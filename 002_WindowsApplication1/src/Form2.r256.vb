' Supplies three fixed data sets for Form2, each loaded by its own routine into the same
' form-level fields. Every routine sets kazz and six aa slots, then forty rows held at matching
' indices across dmk, dmk2 and hhai, and finally copies each dmk value into sdmk as text. All
' three write the same slots 1 through 40, so the routine called last decides what the form holds.
' Slot 0 is never written here. Within each routine the rows are ordered by dmk2 from highest to
' lowest.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the first table. Its dmk2 column runs from 9 down to 2, so row 1 carries the highest
    ''' dmk2 value.
    ''' </summary>
    Sub r2561()
        ' kazz is overwritten on every load: 181 here, 49 in r2563 and 543 in r2564.
        kazz = 181
        aa(1) = 26
        aa(2) = 38
        aa(3) = 8
        aa(4) = 6
        aa(5) = 15
        aa(6) = 6

        ' Each row is three assignments sharing one index, so dmk(n), dmk2(n) and hhai(n) belong
        ' together, and reordering rows means moving all three. Rows with equal dmk2 are not
        ' ordered by hhai: rows 1 to 3 all have 9 but hhai goes 1924, 1751, 5352.
        dmk(1) = 215
        dmk2(1) = 9
        hhai(1) = 1924
        dmk(2) = 256
        dmk2(2) = 9
        hhai(2) = 1751
        dmk(3) = 521
        dmk2(3) = 9
        hhai(3) = 5352
        dmk(4) = 125
        dmk2(4) = 8
        hhai(4) = 1257
        dmk(5) = 216
        dmk2(5) = 6
        hhai(5) = 2646
        dmk(6) = 251
        dmk2(6) = 6
        hhai(6) = 1445
        dmk(7) = 135
        dmk2(7) = 5
        hhai(7) = 18742
        dmk(8) = 123
        dmk2(8) = 4
        hhai(8) = 3135
        dmk(9) = 152
        dmk2(9) = 4
        hhai(9) = 3210
        dmk(10) = 253
        dmk2(10) = 4
        hhai(10) = 1672
        dmk(11) = 162
        dmk2(11) = 4
        hhai(11) = 6957
        dmk(12) = 265
        dmk2(12) = 4
        hhai(12) = 4050
        dmk(13) = 132
        dmk2(13) = 4
        hhai(13) = 3802
        dmk(14) = 524
        dmk2(14) = 4
        hhai(14) = 3487
        dmk(15) = 236
        dmk2(15) = 3
        hhai(15) = 6503
        dmk(16) = 213
        dmk2(16) = 3
        hhai(16) = 3306
        dmk(17) = 214
        dmk2(17) = 3
        hhai(17) = 2613
        dmk(18) = 124
        dmk2(18) = 3
        hhai(18) = 1456
        dmk(19) = 143
        dmk2(19) = 3
        hhai(19) = 14030
        dmk(20) = 231
        dmk2(20) = 3
        hhai(20) = 7280
        dmk(21) = 235
        dmk2(21) = 3
        hhai(21) = 2876
        dmk(22) = 562
        dmk2(22) = 3
        hhai(22) = 12956
        dmk(23) = 563
        dmk2(23) = 3
        hhai(23) = 14886
        dmk(24) = 246
        dmk2(24) = 2
        hhai(24) = 1170
        dmk(25) = 156
        dmk2(25) = 2
        hhai(25) = 7480
        dmk(26) = 145
        dmk2(26) = 2
        hhai(26) = 8115
        dmk(27) = 254
        dmk2(27) = 2
        hhai(27) = 2695
        dmk(28) = 165
        dmk2(28) = 2
        hhai(28) = 5460
        dmk(29) = 263
        dmk2(29) = 2
        hhai(29) = 10045
        dmk(30) = 264
        dmk2(30) = 2
        hhai(30) = 6330
        dmk(31) = 234
        dmk2(31) = 2
        hhai(31) = 11900
        dmk(32) = 312
        dmk2(32) = 2
        hhai(32) = 12155
        dmk(33) = 325
        dmk2(33) = 2
        hhai(33) = 9480
        dmk(34) = 352
        dmk2(34) = 2
        hhai(34) = 16340
        dmk(35) = 416
        dmk2(35) = 2
        hhai(35) = 7140
        dmk(36) = 421
        dmk2(36) = 2
        hhai(36) = 17895
        dmk(37) = 126
        dmk2(37) = 2
        hhai(37) = 1505
        dmk(38) = 523
        dmk2(38) = 2
        hhai(38) = 3630
        dmk(39) = 153
        dmk2(39) = 2
        hhai(39) = 11500
        dmk(40) = 526
        dmk2(40) = 2
        ' Row 40 is the last slot any of the three routines fills. Higher indices are left as they
        ' were.
        hhai(40) = 1140


        ' Rebuilds the sdmk text column from the dmk values just set, for example dmk(1) = 215
        ' gives sdmk(1) = "215". It has to run after the rows are filled, or sdmk would keep the
        ' previous table's text.
        For i = 1 To 40

            sdmk(i) = dmk(i).ToString


        Next
    End Sub

    ''' <summary>
    ''' Loads the second table, whose dmk2 column runs from 3 down to 0.
    ''' </summary>
    Sub r2563()
        kazz = 49
        aa(1) = 20
        aa(2) = 45
        aa(3) = 10
        aa(4) = 4
        aa(5) = 10
        aa(6) = 10

        dmk(1) = 213
        dmk2(1) = 3
        hhai(1) = 1646
        dmk(2) = 263
        dmk2(2) = 3
        hhai(2) = 3090
        dmk(3) = 132
        dmk2(3) = 2
        hhai(3) = 9715
        dmk(4) = 231
        dmk2(4) = 2
        hhai(4) = 2755
        dmk(5) = 235
        dmk2(5) = 2
        hhai(5) = 1540
        dmk(6) = 236
        dmk2(6) = 2
        hhai(6) = 3115
        dmk(7) = 253
        dmk2(7) = 2
        hhai(7) = 3515
        dmk(8) = 156
        dmk2(8) = 2
        hhai(8) = 5330
        dmk(9) = 265
        dmk2(9) = 2
        hhai(9) = 3475
        dmk(10) = 325
        dmk2(10) = 2
        hhai(10) = 4595
        dmk(11) = 563
        dmk2(11) = 2
        hhai(11) = 4010
        dmk(12) = 652
        dmk2(12) = 2
        hhai(12) = 4945
        dmk(13) = 154
        dmk2(13) = 1
        hhai(13) = 27730
        dmk(14) = 243
        dmk2(14) = 1
        hhai(14) = 1650
        dmk(15) = 251
        dmk2(15) = 1
        hhai(15) = 2810
        dmk(16) = 125
        dmk2(16) = 1
        hhai(16) = 1990
        dmk(17) = 254
        dmk2(17) = 1
        hhai(17) = 4020
        dmk(18) = 256
        dmk2(18) = 1
        hhai(18) = 2940
        dmk(19) = 261
        dmk2(19) = 1
        hhai(19) = 4180
        dmk(20) = 165
        dmk2(20) = 1
        hhai(20) = 31290
        dmk(21) = 124
        dmk2(21) = 1
        hhai(21) = 17830
        dmk(22) = 312
        dmk2(22) = 1
        hhai(22) = 5090
        dmk(23) = 216
        dmk2(23) = 1
        hhai(23) = 1670
        dmk(24) = 352
        dmk2(24) = 1
        hhai(24) = 8490
        dmk(25) = 361
        dmk2(25) = 1
        hhai(25) = 64540
        dmk(26) = 415
        dmk2(26) = 1
        hhai(26) = 19200
        dmk(27) = 462
        dmk2(27) = 1
        hhai(27) = 39230
        dmk(28) = 524
        dmk2(28) = 1
        hhai(28) = 5390
        dmk(29) = 531
        dmk2(29) = 1
        hhai(29) = 19240
        dmk(30) = 532
        dmk2(30) = 1
        hhai(30) = 3200
        dmk(31) = 136
        dmk2(31) = 1
        hhai(31) = 5530
        dmk(32) = 615
        dmk2(32) = 1
        hhai(32) = 5100
        dmk(33) = 631
        dmk2(33) = 1
        hhai(33) = 22330
        dmk(34) = 651
        dmk2(34) = 1
        hhai(34) = 60900
        dmk(35) = 142
        dmk2(35) = 1
        hhai(35) = 28880

        ' Rows 36 to 40 carry zero in dmk2 and hhai yet are still written. This way all forty
        ' slots are replaced, and no row from an earlier load survives in dmk, dmk2 or hhai.
        dmk(36) = 163
        dmk2(36) = 0
        hhai(36) = 0
        dmk(37) = 164
        dmk2(37) = 0
        hhai(37) = 0
        dmk(38) = 126
        dmk2(38) = 0
        hhai(38) = 0
        dmk(39) = 264
        dmk2(39) = 0
        hhai(39) = 0
        dmk(40) = 123
        dmk2(40) = 0
        hhai(40) = 0

        ' As in r2561, sdmk is refreshed last so that all forty entries match dmk, including the
        ' zero rows' dmk values such as 163.
        For i = 1 To 40

            sdmk(i) = dmk(i).ToString


        Next
    End Sub

    ''' <summary>
    ''' Loads the third table, which has the widest dmk2 range, 20 down to 5, and no zero rows.
    ''' </summary>
    Sub r2564()

        kazz = 543
        aa(1) = 15
        aa(2) = 44
        aa(3) = 8
        aa(4) = 11
        aa(5) = 15
        aa(6) = 8

        ' Row 1 holds the top dmk2 of 20. Ties such as rows 2 and 3 (both 19) are again not sorted
        ' by hhai: 2163, then 2214.
        dmk(1) = 256
        dmk2(1) = 20
        hhai(1) = 2283
        dmk(2) = 254
        dmk2(2) = 19
        hhai(2) = 2163
        dmk(3) = 265
        dmk2(3) = 19
        hhai(3) = 2214
        dmk(4) = 214
        dmk2(4) = 18
        hhai(4) = 3786
        dmk(5) = 253
        dmk2(5) = 17
        hhai(5) = 2001
        dmk(6) = 213
        dmk2(6) = 15
        hhai(6) = 6126
        dmk(7) = 245
        dmk2(7) = 15
        hhai(7) = 1968
        dmk(8) = 251
        dmk2(8) = 14
        hhai(8) = 2927
        dmk(9) = 126
        dmk2(9) = 11
        hhai(9) = 3916
        dmk(10) = 215
        dmk2(10) = 11
        hhai(10) = 2967
        dmk(11) = 261
        dmk2(11) = 11
        hhai(11) = 7649
        dmk(12) = 216
        dmk2(12) = 11
        hhai(12) = 3873
        dmk(13) = 526
        dmk2(13) = 11
        hhai(13) = 3467
        dmk(14) = 246
        dmk2(14) = 10
        hhai(14) = 2309
        dmk(15) = 264
        dmk2(15) = 10
        hhai(15) = 3387
        dmk(16) = 562
        dmk2(16) = 10
        hhai(16) = 6078
        dmk(17) = 241
        dmk2(17) = 9
        hhai(17) = 4680
        dmk(18) = 123
        dmk2(18) = 9
        hhai(18) = 3250
        dmk(19) = 124
        dmk2(19) = 8
        hhai(19) = 3841
        dmk(20) = 524
        dmk2(20) = 8
        hhai(20) = 5327
        dmk(21) = 236
        dmk2(21) = 7
        hhai(21) = 4957
        dmk(22) = 156
        dmk2(22) = 7
        hhai(22) = 8168
        dmk(23) = 425
        dmk2(23) = 7
        hhai(23) = 8438
        dmk(24) = 426
        dmk2(24) = 7
        hhai(24) = 6364
        dmk(25) = 243
        dmk2(25) = 7
        hhai(25) = 2417
        dmk(26) = 234
        dmk2(26) = 7
        hhai(26) = 2802
        dmk(27) = 235
        dmk2(27) = 7
        hhai(27) = 3228
        dmk(28) = 512
        dmk2(28) = 6
        hhai(28) = 5996
        dmk(29) = 325
        dmk2(29) = 6
        hhai(29) = 7793
        dmk(30) = 125
        dmk2(30) = 6
        hhai(30) = 2251
        dmk(31) = 231
        dmk2(31) = 6
        hhai(31) = 9991
        dmk(32) = 652
        dmk2(32) = 6
        hhai(32) = 8266
        dmk(33) = 514
        dmk2(33) = 5
        hhai(33) = 25204
        dmk(34) = 521
        dmk2(34) = 5
        hhai(34) = 5376
        dmk(35) = 145
        dmk2(35) = 5
        hhai(35) = 10542
        dmk(36) = 345
        dmk2(36) = 5
        hhai(36) = 14302
        dmk(37) = 542
        dmk2(37) = 5
        hhai(37) = 8214
        dmk(38) = 546
        dmk2(38) = 5
        hhai(38) = 6998
        dmk(39) = 436
        dmk2(39) = 5
        hhai(39) = 42058
        dmk(40) = 415
        dmk2(40) = 5
        hhai(40) = 12382

        ' Ends the same way as the other loads: the sdmk strings are regenerated from dmk(1)
        ' through dmk(40), so the text and numeric columns agree.
        For i = 1 To 40

            sdmk(i) = dmk(i).ToString


        Next
    End Sub

End Class
