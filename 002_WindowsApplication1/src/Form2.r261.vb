' Loads one of three fixed data sets into the form's shared fields. Each sub sets the scalar kazz,
' the six slots aa(1) to aa(6), and 40 parallel entries across dmk, dmk2 and hhai, then rebuilds
' sdmk as the text of each dmk value. None takes arguments or returns a value, and all three write
' exactly the same slots, so whichever sub runs last decides what the fields hold. Code that reads
' sdmk depends on each sub's closing loop running after dmk is filled.
Partial Public Class Form2
    Inherits Form

    ''' <summary>
    ''' Replaces the shared data with the first set. Entries are written in order of non-increasing
    ''' dmk2, from 9 at entry 1 down to 1 at entries 34 to 40.
    ''' </summary>
    Sub r2613()
        ' Here the dmk2 values of the 40 entries add up to 133, less than kazz at 152.
        kazz = 152

        ' Only slots 1 to 6 are written, so aa must allow index 6, and slot 0 keeps whatever it
        ' held before.
        aa(1) = 40
        aa(2) = 32
        aa(3) = 7
        aa(4) = 5
        aa(5) = 1
        aa(6) = 15

        ' Entry i is spread over three arrays that must stay in step: dmk(i), dmk2(i) and hhai(i)
        ' describe the same item. Every dmk value in the three sets is three digits, each from 1
        ' to 6, with no digit repeated, such as 162.
        dmk(1) = 162
        dmk2(1) = 9
        hhai(1) = 2488
        dmk(2) = 126
        dmk2(2) = 8
        hhai(2) = 2235
        dmk(3) = 213
        dmk2(3) = 8
        hhai(3) = 2843
        dmk(4) = 123
        dmk2(4) = 7
        hhai(4) = 1707
        dmk(5) = 163
        dmk2(5) = 6
        hhai(5) = 4978
        dmk(6) = 214
        dmk2(6) = 6
        hhai(6) = 3480
        dmk(7) = 124
        dmk2(7) = 5
        hhai(7) = 4894
        dmk(8) = 136
        dmk2(8) = 5
        hhai(8) = 3092
        dmk(9) = 216
        dmk2(9) = 5
        hhai(9) = 2194
        dmk(10) = 231
        dmk2(10) = 5
        hhai(10) = 2156
        dmk(11) = 261
        dmk2(11) = 5
        hhai(11) = 1296
        dmk(12) = 132
        dmk2(12) = 4
        hhai(12) = 2580
        dmk(13) = 235
        dmk2(13) = 4
        hhai(13) = 10070
        dmk(14) = 125
        dmk2(14) = 4
        hhai(14) = 5227
        ' Within a run of equal dmk2, such as the 4s at entries 12 to 15, hhai is not sorted, so
        ' nothing should assume an order among tied entries.
        dmk(15) = 634
        dmk2(15) = 4
        hhai(15) = 19810
        dmk(16) = 215
        dmk2(16) = 3
        hhai(16) = 3206
        dmk(17) = 263
        dmk2(17) = 3
        hhai(17) = 2416
        dmk(18) = 362
        dmk2(18) = 3
        hhai(18) = 9270
        dmk(19) = 614
        dmk2(19) = 3
        hhai(19) = 6193
        dmk(20) = 146
        dmk2(20) = 3
        hhai(20) = 7523
        dmk(21) = 145
        dmk2(21) = 2
        hhai(21) = 3995
        dmk(22) = 152
        dmk2(22) = 2
        hhai(22) = 11880
        dmk(23) = 315
        dmk2(23) = 2
        hhai(23) = 21120
        dmk(24) = 346
        dmk2(24) = 2
        hhai(24) = 50725
        dmk(25) = 164
        dmk2(25) = 2
        hhai(25) = 4490
        dmk(26) = 612
        dmk2(26) = 2
        hhai(26) = 4935
        dmk(27) = 613
        dmk2(27) = 2
        hhai(27) = 7755
        dmk(28) = 236
        dmk2(28) = 2
        hhai(28) = 1685
        dmk(29) = 621
        dmk2(29) = 2
        hhai(29) = 1625
        dmk(30) = 625
        dmk2(30) = 2
        hhai(30) = 9060
        dmk(31) = 632
        dmk2(31) = 2
        hhai(31) = 12900
        dmk(32) = 245
        dmk2(32) = 2
        hhai(32) = 36180
        dmk(33) = 641
        dmk2(33) = 2
        hhai(33) = 12880
        dmk(34) = 345
        dmk2(34) = 1
        hhai(34) = 30210
        dmk(35) = 241
        dmk2(35) = 1
        hhai(35) = 10880
        dmk(36) = 356
        dmk2(36) = 1
        hhai(36) = 2790
        dmk(37) = 165
        dmk2(37) = 1
        hhai(37) = 2970
        dmk(38) = 413
        dmk2(38) = 1
        hhai(38) = 39860
        dmk(39) = 415
        dmk2(39) = 1
        hhai(39) = 29370
        dmk(40) = 423
        dmk2(40) = 1
        hhai(40) = 5330


        ' Copies each code into sdmk as text, so dmk(1) = 162 becomes sdmk(1) = "162". The loop
        ' runs last so the strings match the values just set, and it covers indices 1 to 40, the
        ' same range as the three arrays above.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Replaces the shared data with the second set, in the same layout and ordering as r2613. Its
    ''' top count is 13, followed by three entries at 10.
    ''' </summary>
    Sub r2614()
        ' The dmk2 values of the 40 entries here add up to 158, below kazz at 193, so these
        ' entries do not account for the whole of kazz.
        kazz = 193

        ' These six values add up to 99, while those of the other two sets add up to 100, so code
        ' reading aa should not assume a fixed total.
        aa(1) = 33
        aa(2) = 34
        aa(3) = 6
        aa(4) = 12
        aa(5) = 2
        aa(6) = 12

        ' The first entry holds the largest dmk2 in all three sets, 13, with hhai 2152.
        dmk(1) = 216
        dmk2(1) = 13
        hhai(1) = 2152
        dmk(2) = 126
        dmk2(2) = 10
        hhai(2) = 1269
        dmk(3) = 214
        dmk2(3) = 10
        hhai(3) = 1615
        dmk(4) = 124
        dmk2(4) = 10
        hhai(4) = 1686
        dmk(5) = 213
        dmk2(5) = 6
        hhai(5) = 3653
        dmk(6) = 123
        dmk2(6) = 6
        hhai(6) = 2436
        dmk(7) = 162
        dmk2(7) = 6
        hhai(7) = 2635
        dmk(8) = 261
        dmk2(8) = 6
        hhai(8) = 1651
        dmk(9) = 251
        dmk2(9) = 5
        hhai(9) = 9406
        dmk(10) = 132
        dmk2(10) = 4
        hhai(10) = 3357
        dmk(11) = 231
        dmk2(11) = 4
        hhai(11) = 8902
        dmk(12) = 234
        dmk2(12) = 4
        hhai(12) = 15757
        dmk(13) = 125
        dmk2(13) = 4
        hhai(13) = 2677
        dmk(14) = 146
        dmk2(14) = 4
        hhai(14) = 4777
        dmk(15) = 462
        dmk2(15) = 4
        hhai(15) = 6740
        dmk(16) = 621
        dmk2(16) = 4
        hhai(16) = 3067
        dmk(17) = 135
        dmk2(17) = 3
        hhai(17) = 5340
        dmk(18) = 263
        dmk2(18) = 3
        hhai(18) = 2990
        dmk(19) = 312
        dmk2(19) = 3
        hhai(19) = 10906
        dmk(20) = 314
        dmk2(20) = 3
        hhai(20) = 30643
        dmk(21) = 412
        dmk2(21) = 3
        hhai(21) = 6733
        dmk(22) = 426
        dmk2(22) = 3
        hhai(22) = 10583
        dmk(23) = 241
        dmk2(23) = 3
        hhai(23) = 1703
        dmk(24) = 612
        dmk2(24) = 3
        hhai(24) = 7540
        dmk(25) = 614
        dmk2(25) = 3
        hhai(25) = 9013
        dmk(26) = 142
        dmk2(26) = 3
        hhai(26) = 2206
        dmk(27) = 153
        dmk2(27) = 2
        hhai(27) = 11385
        dmk(28) = 265
        dmk2(28) = 2
        hhai(28) = 2545
        dmk(29) = 143
        dmk2(29) = 2
        hhai(29) = 3580
        dmk(30) = 163
        dmk2(30) = 2
        hhai(30) = 7075
        dmk(31) = 165
        dmk2(31) = 2
        hhai(31) = 1805
        dmk(32) = 243
        dmk2(32) = 2
        hhai(32) = 4965
        dmk(33) = 451
        dmk2(33) = 2
        hhai(33) = 9750
        dmk(34) = 452
        dmk2(34) = 2
        hhai(34) = 14835
        dmk(35) = 461
        dmk2(35) = 2
        hhai(35) = 10855
        dmk(36) = 245
        dmk2(36) = 2
        hhai(36) = 6045
        dmk(37) = 463
        dmk2(37) = 2
        hhai(37) = 17050
        dmk(38) = 246
        dmk2(38) = 2
        hhai(38) = 8840
        dmk(39) = 134
        dmk2(39) = 2
        hhai(39) = 4275
        dmk(40) = 615
        dmk2(40) = 2
        hhai(40) = 13095

        ' Same rebuild as in r2613: sdmk must be refreshed after dmk is written, or it would still
        ' hold the previous set's text.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Replaces the shared data with the third set, the smallest of the three: only 33 entries
    ''' carry a nonzero dmk2.
    ''' </summary>
    Sub r2615()
        ' Here the dmk2 values add up to exactly 49: 4, then 3 four times for 12, 2 five times for
        ' 10, and 1 twenty-three times, giving 4 + 12 + 10 + 23 = 49.
        kazz = 49

        aa(1) = 45
        aa(2) = 27
        aa(3) = 8
        aa(4) = 4
        aa(5) = 4
        aa(6) = 12

        ' The counts here start at only 4, and entries 11 to 33 all have dmk2 of 1.
        dmk(1) = 123
        dmk2(1) = 4
        hhai(1) = 1995
        dmk(2) = 125
        dmk2(2) = 3
        hhai(2) = 886
        dmk(3) = 126
        dmk2(3) = 3
        hhai(3) = 1250
        dmk(4) = 136
        dmk2(4) = 3
        hhai(4) = 6763
        dmk(5) = 261
        dmk2(5) = 3
        hhai(5) = 1340
        dmk(6) = 132
        dmk2(6) = 2
        hhai(6) = 4005
        dmk(7) = 254
        dmk2(7) = 2
        hhai(7) = 10360
        dmk(8) = 124
        dmk2(8) = 2
        hhai(8) = 3220
        dmk(9) = 316
        dmk2(9) = 2
        hhai(9) = 13600
        dmk(10) = 614
        dmk2(10) = 2
        hhai(10) = 10180
        dmk(11) = 162
        dmk2(11) = 1
        hhai(11) = 6750
        dmk(12) = 215
        dmk2(12) = 1
        hhai(12) = 3300
        dmk(13) = 216
        dmk2(13) = 1
        hhai(13) = 620
        dmk(14) = 231
        dmk2(14) = 1
        hhai(14) = 4920
        dmk(15) = 234
        dmk2(15) = 1
        hhai(15) = 3630
        dmk(16) = 243
        dmk2(16) = 1
        hhai(16) = 11440
        dmk(17) = 142
        dmk2(17) = 1
        hhai(17) = 2970
        dmk(18) = 256
        dmk2(18) = 1
        hhai(18) = 2290
        dmk(19) = 145
        dmk2(19) = 1
        hhai(19) = 14580
        dmk(20) = 264
        dmk2(20) = 1
        hhai(20) = 2120
        dmk(21) = 265
        dmk2(21) = 1
        hhai(21) = 720
        dmk(22) = 152
        dmk2(22) = 1
        hhai(22) = 4470
        dmk(23) = 325
        dmk2(23) = 1
        hhai(23) = 51640
        dmk(24) = 362
        dmk2(24) = 1
        hhai(24) = 12000
        dmk(25) = 416
        dmk2(25) = 1
        hhai(25) = 2030
        dmk(26) = 452
        dmk2(26) = 1
        hhai(26) = 47350
        dmk(27) = 514
        dmk2(27) = 1
        hhai(27) = 5880
        dmk(28) = 526
        dmk2(28) = 1
        hhai(28) = 4620
        dmk(29) = 612
        dmk2(29) = 1
        hhai(29) = 6180
        dmk(30) = 156
        dmk2(30) = 1
        hhai(30) = 11000
        dmk(31) = 625
        dmk2(31) = 1
        hhai(31) = 3580
        dmk(32) = 642
        dmk2(32) = 1
        hhai(32) = 31430
        dmk(33) = 651
        dmk2(33) = 1
        hhai(33) = 24900
        dmk(34) = 253
        ' Entries 34 to 40 keep the table at 40 rows with dmk2 and hhai both 0. Any division by
        ' dmk2 or hhai in code reading these arrays would fail on these rows.
        dmk2(34) = 0
        hhai(34) = 0
        dmk(35) = 134
        dmk2(35) = 0
        hhai(35) = 0
        dmk(36) = 163
        dmk2(36) = 0
        hhai(36) = 0
        dmk(37) = 164
        dmk2(37) = 0
        hhai(37) = 0
        dmk(38) = 263
        dmk2(38) = 0
        hhai(38) = 0
        dmk(39) = 165
        dmk2(39) = 0
        hhai(39) = 0
        dmk(40) = 213
        dmk2(40) = 0
        hhai(40) = 0

        ' Converts every entry, the zero-count rows 34 to 40 included, so sdmk(34) is "253" even
        ' though its count is 0.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

End Class
