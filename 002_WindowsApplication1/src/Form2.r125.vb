Partial Public Class Form2
    Inherits System.Windows.Forms.Form

#Region "Chương 7"
    ''' <summary>
    ''' Loads one fixed data table into the form's shared fields by overwriting kazz, aa(1) to
    ''' aa(6), and slots 1 to 40 of dmk, dmk2 and hhai, then rebuilds sdmk from dmk. r1254 and r1256
    ''' fill the same fields in the same order, so whichever of the three runs last decides what
    ''' later code reads. Nothing is cleared first: index 0 and any slot above 40 keep whatever an
    ''' earlier call left there.
    ''' </summary>
    Sub r1253()
        kazz = 373
        ' Only indices 1 to 6 are written, so aa needs an upper bound of at least 6 or this line
        ' throws IndexOutOfRangeException. In this table the six values add to 61+14+8+5+10+2 =
        ' 100, and the tables in r1254 and r1256 also add to 100.
        aa(1) = 61 : aa(2) = 14 : aa(3) = 8 : aa(4) = 5 : aa(5) = 10 : aa(6) = 2
        ' Each line fills the same index across three parallel arrays, so dmk(n), dmk2(n) and
        ' hhai(n) belong together as one entry. Rows are ordered by dmk2 from high to low, 31 down
        ' to 2 here, with ties left in listed order. Every dmk value is a three-digit number whose
        ' digits are distinct and lie from 1 to 6.
        dmk(1) = 123 : dmk2(1) = 31 : hhai(1) = 898
        dmk(2) = 125 : dmk2(2) = 30 : hhai(2) = 931
        dmk(3) = 124 : dmk2(3) = 23 : hhai(3) = 1294
        dmk(4) = 135 : dmk2(4) = 19 : hhai(4) = 1434
        dmk(5) = 132 : dmk2(5) = 18 : hhai(5) = 1475
        dmk(6) = 152 : dmk2(6) = 16 : hhai(6) = 1510
        dmk(7) = 126 : dmk2(7) = 14 : hhai(7) = 3308
        dmk(8) = 134 : dmk2(8) = 12 : hhai(8) = 3345
        dmk(9) = 142 : dmk2(9) = 9 : hhai(9) = 2930
        dmk(10) = 214 : dmk2(10) = 9 : hhai(10) = 4164
        dmk(11) = 215 : dmk2(11) = 9 : hhai(11) = 2400
        dmk(12) = 213 : dmk2(12) = 8 : hhai(12) = 2241
        dmk(13) = 136 : dmk2(13) = 8 : hhai(13) = 4177
        dmk(14) = 162 : dmk2(14) = 8 : hhai(14) = 6197
        dmk(15) = 153 : dmk2(15) = 7 : hhai(15) = 1927
        dmk(16) = 145 : dmk2(16) = 6 : hhai(16) = 3330
        dmk(17) = 146 : dmk2(17) = 6 : hhai(17) = 3888
        dmk(18) = 512 : dmk2(18) = 6 : hhai(18) = 5310
        dmk(19) = 143 : dmk2(19) = 5 : hhai(19) = 3650
        dmk(20) = 521 : dmk2(20) = 5 : hhai(20) = 6878
        dmk(21) = 245 : dmk2(21) = 4 : hhai(21) = 17345
        dmk(22) = 352 : dmk2(22) = 4 : hhai(22) = 14052
        dmk(23) = 365 : dmk2(23) = 4 : hhai(23) = 134660
        dmk(24) = 154 : dmk2(24) = 4 : hhai(24) = 5107
        dmk(25) = 156 : dmk2(25) = 4 : hhai(25) = 3872
        dmk(26) = 253 : dmk2(26) = 3 : hhai(26) = 20743
        dmk(27) = 315 : dmk2(27) = 3 : hhai(27) = 8663
        dmk(28) = 316 : dmk2(28) = 3 : hhai(28) = 4916
        dmk(29) = 351 : dmk2(29) = 3 : hhai(29) = 17196
        dmk(30) = 164 : dmk2(30) = 3 : hhai(30) = 15850
        dmk(31) = 231 : dmk2(31) = 3 : hhai(31) = 6423
        dmk(32) = 412 : dmk2(32) = 3 : hhai(32) = 8323
        dmk(33) = 456 : dmk2(33) = 3 : hhai(33) = 77153
        dmk(34) = 235 : dmk2(34) = 3 : hhai(34) = 8683
        dmk(35) = 513 : dmk2(35) = 3 : hhai(35) = 8863
        dmk(36) = 165 : dmk2(36) = 3 : hhai(36) = 7836
        dmk(37) = 531 : dmk2(37) = 3 : hhai(37) = 6980
        dmk(38) = 541 : dmk2(38) = 3 : hhai(38) = 14150
        dmk(39) = 254 : dmk2(39) = 2 : hhai(39) = 12905
        dmk(40) = 263 : dmk2(40) = 2 : hhai(40) = 40570
        ' This runs after all 40 dmk values are set, so sdmk(i) holds the text of the current
        ' dmk(i); for example, dmk(1) = 123 gives sdmk(1) = "123". If dmk is changed later without
        ' running this loop again, sdmk will no longer match it.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Has the same layout as r1253 but a different table, with kazz = 258 and dmk2 falling from 26
    ''' to 2. It shares every field with r1253 and r1256, so calling it replaces their values
    ''' completely in slots 1 to 40.
    ''' </summary>
    Sub r1254()
        kazz = 258
        ' These six values also add to 100: 60+13+7+9+9+2.
        aa(1) = 60 : aa(2) = 13 : aa(3) = 7 : aa(4) = 9 : aa(5) = 9 : aa(6) = 2
        dmk(1) = 124 : dmk2(1) = 26 : hhai(1) = 903
        dmk(2) = 125 : dmk2(2) = 24 : hhai(2) = 780
        dmk(3) = 123 : dmk2(3) = 16 : hhai(3) = 1726
        dmk(4) = 142 : dmk2(4) = 15 : hhai(4) = 1720
        dmk(5) = 126 : dmk2(5) = 9 : hhai(5) = 2430
        dmk(6) = 145 : dmk2(6) = 8 : hhai(6) = 3281
        dmk(7) = 215 : dmk2(7) = 8 : hhai(7) = 2592
        dmk(8) = 154 : dmk2(8) = 7 : hhai(8) = 2302
        dmk(9) = 135 : dmk2(9) = 7 : hhai(9) = 3485
        dmk(10) = 156 : dmk2(10) = 6 : hhai(10) = 5730
        dmk(11) = 152 : dmk2(11) = 6 : hhai(11) = 2050
        dmk(12) = 162 : dmk2(12) = 5 : hhai(12) = 12898
        dmk(13) = 214 : dmk2(13) = 5 : hhai(13) = 2262
        dmk(14) = 134 : dmk2(14) = 5 : hhai(14) = 1936
        dmk(15) = 241 : dmk2(15) = 5 : hhai(15) = 4392
        dmk(16) = 415 : dmk2(16) = 5 : hhai(16) = 3870
        dmk(17) = 136 : dmk2(17) = 4 : hhai(17) = 4787
        dmk(18) = 412 : dmk2(18) = 4 : hhai(18) = 5177
        dmk(19) = 165 : dmk2(19) = 4 : hhai(19) = 5505
        dmk(20) = 514 : dmk2(20) = 4 : hhai(20) = 9087
        ' From this point dmk2 falls to 3 and then to 2. Entries with equal dmk2 are not sorted by
        ' dmk or hhai; for example, hhai(29) = 11420 comes before hhai(30) = 65830.
        dmk(21) = 314 : dmk2(21) = 3 : hhai(21) = 6730
        dmk(22) = 164 : dmk2(22) = 3 : hhai(22) = 9983
        dmk(23) = 143 : dmk2(23) = 3 : hhai(23) = 3276
        dmk(24) = 213 : dmk2(24) = 3 : hhai(24) = 3483
        dmk(25) = 521 : dmk2(25) = 3 : hhai(25) = 11430
        dmk(26) = 245 : dmk2(26) = 2 : hhai(26) = 9305
        dmk(27) = 153 : dmk2(27) = 2 : hhai(27) = 3695
        dmk(28) = 315 : dmk2(28) = 2 : hhai(28) = 10205
        dmk(29) = 325 : dmk2(29) = 2 : hhai(29) = 11420
        dmk(30) = 342 : dmk2(30) = 2 : hhai(30) = 65830
        dmk(31) = 216 : dmk2(31) = 2 : hhai(31) = 12995
        dmk(32) = 231 : dmk2(32) = 2 : hhai(32) = 6730
        dmk(33) = 421 : dmk2(33) = 2 : hhai(33) = 7185
        dmk(34) = 423 : dmk2(34) = 2 : hhai(34) = 24410
        dmk(35) = 452 : dmk2(35) = 2 : hhai(35) = 12955
        dmk(36) = 453 : dmk2(36) = 2 : hhai(36) = 30710
        dmk(37) = 461 : dmk2(37) = 2 : hhai(37) = 22395
        dmk(38) = 132 : dmk2(38) = 2 : hhai(38) = 2535
        dmk(39) = 516 : dmk2(39) = 2 : hhai(39) = 12800
        dmk(40) = 243 : dmk2(40) = 2 : hhai(40) = 11425
        ' Rebuilds the string copies after the table is written, just as r1253 does, so sdmk
        ' always matches the most recently loaded dmk.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Has the same layout as the other two loaders, with kazz = 154 and the smallest dmk2 counts
    ''' of the three tables, falling from 12 to 1.
    ''' </summary>
    Sub r1256()
        kazz = 154
        ' Again the six values add to 100: 58+18+5+7+6+6.
        aa(1) = 58 : aa(2) = 18 : aa(3) = 5 : aa(4) = 7 : aa(5) = 6 : aa(6) = 6
        dmk(1) = 125 : dmk2(1) = 12 : hhai(1) = 1032
        dmk(2) = 123 : dmk2(2) = 11 : hhai(2) = 1343
        dmk(3) = 152 : dmk2(3) = 9 : hhai(3) = 1796
        dmk(4) = 124 : dmk2(4) = 8 : hhai(4) = 1410
        dmk(5) = 215 : dmk2(5) = 8 : hhai(5) = 2378
        dmk(6) = 153 : dmk2(6) = 7 : hhai(6) = 3265
        dmk(7) = 142 : dmk2(7) = 6 : hhai(7) = 1506
        dmk(8) = 145 : dmk2(8) = 5 : hhai(8) = 3728
        dmk(9) = 156 : dmk2(9) = 5 : hhai(9) = 2534
        dmk(10) = 126 : dmk2(10) = 5 : hhai(10) = 1352
        dmk(11) = 132 : dmk2(11) = 4 : hhai(11) = 6375
        dmk(12) = 214 : dmk2(12) = 4 : hhai(12) = 3922
        dmk(13) = 154 : dmk2(13) = 4 : hhai(13) = 5432
        dmk(14) = 213 : dmk2(14) = 3 : hhai(14) = 1700
        dmk(15) = 135 : dmk2(15) = 3 : hhai(15) = 2283
        dmk(16) = 136 : dmk2(16) = 3 : hhai(16) = 10660
        dmk(17) = 415 : dmk2(17) = 3 : hhai(17) = 4323
        dmk(18) = 416 : dmk2(18) = 3 : hhai(18) = 18893
        dmk(19) = 541 : dmk2(19) = 3 : hhai(19) = 12780
        dmk(20) = 253 : dmk2(20) = 2 : hhai(20) = 12540
        dmk(21) = 256 : dmk2(21) = 2 : hhai(21) = 4945
        dmk(22) = 164 : dmk2(22) = 2 : hhai(22) = 7875
        dmk(23) = 162 : dmk2(23) = 2 : hhai(23) = 5750
        dmk(24) = 451 : dmk2(24) = 2 : hhai(24) = 24185
        dmk(25) = 241 : dmk2(25) = 2 : hhai(25) = 7555
        dmk(26) = 562 : dmk2(26) = 2 : hhai(26) = 3850
        ' This is the first row with dmk2 = 1, and every row from here to index 40 also has 1,
        ' which keeps the high-to-low order.
        dmk(27) = 251 : dmk2(27) = 1 : hhai(27) = 6070
        dmk(28) = 134 : dmk2(28) = 1 : hhai(28) = 3250
        dmk(29) = 165 : dmk2(29) = 1 : hhai(29) = 1370
        dmk(30) = 261 : dmk2(30) = 1 : hhai(30) = 2400
        dmk(31) = 264 : dmk2(31) = 1 : hhai(31) = 26230
        dmk(32) = 325 : dmk2(32) = 1 : hhai(32) = 50880
        dmk(33) = 342 : dmk2(33) = 1 : hhai(33) = 48980
        dmk(34) = 346 : dmk2(34) = 1 : hhai(34) = 27090
        dmk(35) = 362 : dmk2(35) = 1 : hhai(35) = 12990
        dmk(36) = 412 : dmk2(36) = 1 : hhai(36) = 5390
        dmk(37) = 216 : dmk2(37) = 1 : hhai(37) = 2080
        dmk(38) = 231 : dmk2(38) = 1 : hhai(38) = 2110
        dmk(39) = 421 : dmk2(39) = 1 : hhai(39) = 10230
        dmk(40) = 143 : dmk2(40) = 1 : hhai(40) = 4470
        ' Like the other loaders, this fills only sdmk(1) to sdmk(40). It depends on dmk already
        ' holding all 40 values from this table.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
#End Region

End Class
