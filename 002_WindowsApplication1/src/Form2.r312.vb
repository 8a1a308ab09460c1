Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each r312x sub overwrites kazz, aa(1 to 6) and all forty rows, so calling another one
    ''' replaces the previous set completely. Within a set, rows run from the highest dmk2 count
    ''' down, and rows with tied counts are in no further order.
    ''' </summary>
    Sub r3124()
        ' kazz is set on its own and nothing in this sub ties it to the rows; here the forty dmk2
        ' counts add up to 336, below kazz of 424, so the rows need not account for all of kazz.
        kazz = 424
        ' In every set the six aa values add up to 100, for example 42+19+20+12+4+3 here.
        aa(1) = 42 : aa(2) = 19 : aa(3) = 20 : aa(4) = 12 : aa(5) = 4 : aa(6) = 3
        ' Each dmk code is three distinct digits from 1 to 6, one per finishing place in order.
        ' dmk2 and hhai on the same index belong to that code, so all three must be kept aligned
        ' when rows are added or reordered.
        dmk(1) = 123 : dmk2(1) = 29 : hhai(1) = 1174
        dmk(2) = 132 : dmk2(2) = 25 : hhai(2) = 900
        ' Rows with tied counts are not ordered by hhai either: dmk(3) and dmk(4) share count 16,
        ' and their hhai values 1865 and 2378 rise, while dmk(5) and dmk(6) share 15 with 896 then
        ' 4428.
        dmk(3) = 124 : dmk2(3) = 16 : hhai(3) = 1865
        dmk(4) = 143 : dmk2(4) = 16 : hhai(4) = 2378
        dmk(5) = 134 : dmk2(5) = 15 : hhai(5) = 896
        dmk(6) = 324 : dmk2(6) = 15 : hhai(6) = 4428
        dmk(7) = 213 : dmk2(7) = 13 : hhai(7) = 3403
        dmk(8) = 231 : dmk2(8) = 11 : hhai(8) = 4531
        dmk(9) = 215 : dmk2(9) = 10 : hhai(9) = 5867
        dmk(10) = 135 : dmk2(10) = 9 : hhai(10) = 1678
        dmk(11) = 243 : dmk2(11) = 9 : hhai(11) = 7805
        dmk(12) = 125 : dmk2(12) = 9 : hhai(12) = 3935
        dmk(13) = 312 : dmk2(13) = 8 : hhai(13) = 2588
        dmk(14) = 431 : dmk2(14) = 8 : hhai(14) = 5202
        dmk(15) = 234 : dmk2(15) = 7 : hhai(15) = 5530
        dmk(16) = 152 : dmk2(16) = 7 : hhai(16) = 7534
        dmk(17) = 142 : dmk2(17) = 7 : hhai(17) = 2301
        dmk(18) = 314 : dmk2(18) = 7 : hhai(18) = 1440
        dmk(19) = 315 : dmk2(19) = 7 : hhai(19) = 3978
        dmk(20) = 145 : dmk2(20) = 7 : hhai(20) = 3350
        dmk(21) = 146 : dmk2(21) = 7 : hhai(21) = 4195
        dmk(22) = 136 : dmk2(22) = 6 : hhai(22) = 3803
        dmk(23) = 316 : dmk2(23) = 6 : hhai(23) = 7516
        ' hhai does not follow the count order: code 156 has count 6 but hhai 21568, higher than
        ' any hhai in the rows above it.
        dmk(24) = 156 : dmk2(24) = 6 : hhai(24) = 21568
        dmk(25) = 342 : dmk2(25) = 6 : hhai(25) = 4560
        dmk(26) = 235 : dmk2(26) = 6 : hhai(26) = 9460
        dmk(27) = 432 : dmk2(27) = 6 : hhai(27) = 14796
        dmk(28) = 436 : dmk2(28) = 6 : hhai(28) = 20760
        dmk(29) = 153 : dmk2(29) = 5 : hhai(29) = 7690
        dmk(30) = 351 : dmk2(30) = 5 : hhai(30) = 5362
        dmk(31) = 412 : dmk2(31) = 5 : hhai(31) = 6174
        dmk(32) = 214 : dmk2(32) = 5 : hhai(32) = 8164
        dmk(33) = 162 : dmk2(33) = 5 : hhai(33) = 14754
        dmk(34) = 325 : dmk2(34) = 5 : hhai(34) = 7800
        dmk(35) = 421 : dmk2(35) = 4 : hhai(35) = 13052
        dmk(36) = 245 : dmk2(36) = 4 : hhai(36) = 10702
        dmk(37) = 354 : dmk2(37) = 4 : hhai(37) = 12627
        dmk(38) = 345 : dmk2(38) = 4 : hhai(38) = 8495
        dmk(39) = 346 : dmk2(39) = 3 : hhai(39) = 4870
        ' Only forty of the 6*5*4 = 120 possible codes of three distinct digits appear, so any
        ' other code has no row in this set.
        dmk(40) = 326 : dmk2(40) = 3 : hhai(40) = 7956
        ' This loop must run after all forty dmk rows are filled. Since dmk already holds text,
        ' sdmk ends up with the same strings.
        For k = 1 To 40 : sdmk(k) = dmk(k).ToString : Next
    End Sub
    ''' <summary>
    ''' Same layout as r3124 with new values; the six aa values give 46+15+24+4+7+4 = 100, and the
    ''' forty dmk2 counts add up to 208 against kazz of 268.
    ''' </summary>
    Sub r3125()
        kazz = 268
        ' aa values are not ordered by index: aa(3) at 24 is above aa(2) at 15, and aa(5) at 7 is
        ' above aa(4) at 4.
        aa(1) = 46 : aa(2) = 15 : aa(3) = 24 : aa(4) = 4 : aa(5) = 7 : aa(6) = 4
        dmk(1) = 123 : dmk2(1) = 22 : hhai(1) = 1490
        dmk(2) = 132 : dmk2(2) = 20 : hhai(2) = 1614
        dmk(3) = 134 : dmk2(3) = 14 : hhai(3) = 2477
        dmk(4) = 135 : dmk2(4) = 14 : hhai(4) = 1587
        dmk(5) = 124 : dmk2(5) = 7 : hhai(5) = 2238
        dmk(6) = 136 : dmk2(6) = 7 : hhai(6) = 4040
        dmk(7) = 153 : dmk2(7) = 7 : hhai(7) = 1615
        dmk(8) = 315 : dmk2(8) = 7 : hhai(8) = 2331
        dmk(9) = 314 : dmk2(9) = 6 : hhai(9) = 5288
        dmk(10) = 354 : dmk2(10) = 6 : hhai(10) = 10783
        dmk(11) = 213 : dmk2(11) = 5 : hhai(11) = 3062
        dmk(12) = 215 : dmk2(12) = 5 : hhai(12) = 4214
        dmk(13) = 316 : dmk2(13) = 5 : hhai(13) = 4420
        dmk(14) = 345 : dmk2(14) = 5 : hhai(14) = 4864
        dmk(15) = 351 : dmk2(15) = 5 : hhai(15) = 2714
        dmk(16) = 312 : dmk2(16) = 5 : hhai(16) = 2498
        ' The run of count 4 begins here, and within it hhai swings from 5255 to 14217, so
        ' neighbouring rows give no hint of each other's hhai.
        dmk(17) = 241 : dmk2(17) = 4 : hhai(17) = 11627
        dmk(18) = 214 : dmk2(18) = 4 : hhai(18) = 5255
        dmk(19) = 145 : dmk2(19) = 4 : hhai(19) = 14217
        dmk(20) = 231 : dmk2(20) = 4 : hhai(20) = 11602
        dmk(21) = 125 : dmk2(21) = 3 : hhai(21) = 3050
        dmk(22) = 162 : dmk2(22) = 3 : hhai(22) = 11530
        dmk(23) = 165 : dmk2(23) = 3 : hhai(23) = 10303
        dmk(24) = 143 : dmk2(24) = 3 : hhai(24) = 2310
        dmk(25) = 126 : dmk2(25) = 3 : hhai(25) = 6710
        dmk(26) = 324 : dmk2(26) = 3 : hhai(26) = 5860
        dmk(27) = 342 : dmk2(27) = 3 : hhai(27) = 5670
        ' Code 146 has count 3 but hhai 41106, the largest in this set, well above every row with
        ' a higher count.
        dmk(28) = 146 : dmk2(28) = 3 : hhai(28) = 41106
        dmk(29) = 216 : dmk2(29) = 3 : hhai(29) = 7313
        dmk(30) = 352 : dmk2(30) = 3 : hhai(30) = 10146
        dmk(31) = 152 : dmk2(31) = 3 : hhai(31) = 4786
        dmk(32) = 516 : dmk2(32) = 3 : hhai(32) = 27123
        dmk(33) = 243 : dmk2(33) = 2 : hhai(33) = 18995
        dmk(34) = 253 : dmk2(34) = 2 : hhai(34) = 12425
        dmk(35) = 163 : dmk2(35) = 2 : hhai(35) = 4950
        dmk(36) = 326 : dmk2(36) = 2 : hhai(36) = 4770
        dmk(37) = 361 : dmk2(37) = 2 : hhai(37) = 4800
        dmk(38) = 365 : dmk2(38) = 2 : hhai(38) = 15795
        dmk(39) = 421 : dmk2(39) = 2 : hhai(39) = 19140
        dmk(40) = 154 : dmk2(40) = 2 : hhai(40) = 4635
        ' If this loop ran before the rows above, sdmk would still hold the previous set's
        ' strings, since dmk is rewritten row by row and sdmk is written only here.
        For k = 1 To 40 : sdmk(k) = dmk(k).ToString : Next
    End Sub
    ''' <summary>
    ''' The smallest of the three sets: kazz is 144 and the counts add up to 112 (13+12+10+5+5+4+4,
    ''' then seven 3s, twelve 2s and fourteen 1s).
    ''' </summary>
    Sub r3126()
        kazz = 144
        ' aa(3) at 31 is close to aa(1) at 38 and well above aa(2) at 12, so again the aa values
        ' do not follow index order.
        aa(1) = 38 : aa(2) = 12 : aa(3) = 31 : aa(4) = 9 : aa(5) = 6 : aa(6) = 4
        dmk(1) = 132 : dmk2(1) = 13 : hhai(1) = 1093
        dmk(2) = 312 : dmk2(2) = 12 : hhai(2) = 1996
        dmk(3) = 123 : dmk2(3) = 10 : hhai(3) = 1815
        dmk(4) = 124 : dmk2(4) = 5 : hhai(4) = 5546
        dmk(5) = 316 : dmk2(5) = 5 : hhai(5) = 2474
        dmk(6) = 134 : dmk2(6) = 4 : hhai(6) = 1257
        dmk(7) = 136 : dmk2(7) = 4 : hhai(7) = 1415
        dmk(8) = 213 : dmk2(8) = 3 : hhai(8) = 4243
        dmk(9) = 231 : dmk2(9) = 3 : hhai(9) = 3416
        dmk(10) = 126 : dmk2(10) = 3 : hhai(10) = 1296
        dmk(11) = 154 : dmk2(11) = 3 : hhai(11) = 9880
        dmk(12) = 324 : dmk2(12) = 3 : hhai(12) = 7876
        dmk(13) = 325 : dmk2(13) = 3 : hhai(13) = 8760
        dmk(14) = 432 : dmk2(14) = 3 : hhai(14) = 46196
        dmk(15) = 214 : dmk2(15) = 2 : hhai(15) = 5095
        dmk(16) = 162 : dmk2(16) = 2 : hhai(16) = 2280
        dmk(17) = 142 : dmk2(17) = 2 : hhai(17) = 1635
        dmk(18) = 326 : dmk2(18) = 2 : hhai(18) = 3885
        dmk(19) = 346 : dmk2(19) = 2 : hhai(19) = 1735
        dmk(20) = 351 : dmk2(20) = 2 : hhai(20) = 8585
        dmk(21) = 361 : dmk2(21) = 2 : hhai(21) = 10515
        dmk(22) = 415 : dmk2(22) = 2 : hhai(22) = 10700
        dmk(23) = 416 : dmk2(23) = 2 : hhai(23) = 10340
        dmk(24) = 314 : dmk2(24) = 2 : hhai(24) = 1790
        dmk(25) = 516 : dmk2(25) = 2 : hhai(25) = 36275
        dmk(26) = 612 : dmk2(26) = 2 : hhai(26) = 16975
        ' From this row on every count is 1, so the order of these last fourteen rows carries no
        ' ranking; code 253 still has hhai 50400, the highest in this set.
        dmk(27) = 253 : dmk2(27) = 1 : hhai(27) = 50400
        dmk(28) = 254 : dmk2(28) = 1 : hhai(28) = 6470
        dmk(29) = 256 : dmk2(29) = 1 : hhai(29) = 2230
        dmk(30) = 261 : dmk2(30) = 1 : hhai(30) = 1150
        dmk(31) = 263 : dmk2(31) = 1 : hhai(31) = 3910
        dmk(32) = 135 : dmk2(32) = 1 : hhai(32) = 1730
        dmk(33) = 156 : dmk2(33) = 1 : hhai(33) = 14290
        dmk(34) = 315 : dmk2(34) = 1 : hhai(34) = 670
        dmk(35) = 125 : dmk2(35) = 1 : hhai(35) = 4810
        dmk(36) = 163 : dmk2(36) = 1 : hhai(36) = 4320
        dmk(37) = 164 : dmk2(37) = 1 : hhai(37) = 9750
        dmk(38) = 165 : dmk2(38) = 1 : hhai(38) = 4530
        dmk(39) = 341 : dmk2(39) = 1 : hhai(39) = 6080
        dmk(40) = 342 : dmk2(40) = 1 : hhai(40) = 3080
        ' After this loop sdmk(1) holds the text of 132, the code with the highest count (13) in
        ' this set, and sdmk(40) holds that of 342.
        For k = 1 To 40 : sdmk(k) = dmk(k).ToString : Next
    End Sub

End Class
