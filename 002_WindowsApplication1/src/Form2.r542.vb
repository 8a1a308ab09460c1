Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the first preset set. It overwrites the key figure, all six counters and all 40
    ''' entries, so any earlier set is fully replaced without clearing.
    ''' </summary>
    Public Sub r5421()
        ' Nothing in this method reads kazz, so its value matters only to code that reads it after
        ' the load. In this set it equals the code at entry 39 (354).
        kazz = 354
        ' The six counters add up to 100 in every set, here 29+22+8+19+19+3.
        aa(1) = 29 : aa(2) = 22 : aa(3) = 8 : aa(4) = 19 : aa(5) = 19 : aa(6) = 3
        ' Entries are listed by frequency (dmk2) from highest to lowest, 14 down to 3 here. Every
        ' combination uses three different digits from 1 to 6.
        dmk(1) = 145 : dmk2(1) = 14 : hhai(1) = 2400
        ' Entries 2 to 5 tie at frequency 12, but within the tie they are sorted neither by code
        ' (125, 123, 124, 245) nor by hhai. Code that needs one row for a given frequency has to
        ' check every tied row.
        dmk(2) = 125 : dmk2(2) = 12 : hhai(2) = 2514
        dmk(3) = 123 : dmk2(3) = 12 : hhai(3) = 3765
        dmk(4) = 124 : dmk2(4) = 12 : hhai(4) = 1748
        dmk(5) = 245 : dmk2(5) = 12 : hhai(5) = 4954
        dmk(6) = 154 : dmk2(6) = 11 : hhai(6) = 2120
        dmk(7) = 152 : dmk2(7) = 11 : hhai(7) = 4690
        dmk(8) = 215 : dmk2(8) = 10 : hhai(8) = 2690
        dmk(9) = 214 : dmk2(9) = 10 : hhai(9) = 3744
        dmk(10) = 254 : dmk2(10) = 10 : hhai(10) = 3604
        dmk(11) = 451 : dmk2(11) = 10 : hhai(11) = 3453
        dmk(12) = 542 : dmk2(12) = 10 : hhai(12) = 2354
        ' The frequencies of this set total 259 over its 40 rows. They drop from 10 straight to 7
        ' at this row, so not every value in the range is present.
        dmk(13) = 241 : dmk2(13) = 7 : hhai(13) = 6074
        dmk(14) = 412 : dmk2(14) = 7 : hhai(14) = 3634
        dmk(15) = 126 : dmk2(15) = 6 : hhai(15) = 9260
        dmk(16) = 452 : dmk2(16) = 6 : hhai(16) = 1543
        dmk(17) = 456 : dmk2(17) = 6 : hhai(17) = 4806
        dmk(18) = 541 : dmk2(18) = 6 : hhai(18) = 2378
        dmk(19) = 415 : dmk2(19) = 6 : hhai(19) = 2431
        dmk(20) = 521 : dmk2(20) = 5 : hhai(20) = 4176
        dmk(21) = 524 : dmk2(21) = 5 : hhai(21) = 4730
        dmk(22) = 531 : dmk2(22) = 5 : hhai(22) = 9102
        ' hhai does not follow the dmk2 order. This row has frequency 5 yet holds 26808, the
        ' largest hhai in the set, so finding the largest hhai means scanning all 40 rows.
        dmk(23) = 314 : dmk2(23) = 5 : hhai(23) = 26808
        dmk(24) = 143 : dmk2(24) = 5 : hhai(24) = 5558
        dmk(25) = 516 : dmk2(25) = 4 : hhai(25) = 5005
        dmk(26) = 421 : dmk2(26) = 4 : hhai(26) = 4245
        dmk(27) = 523 : dmk2(27) = 4 : hhai(27) = 6287
        dmk(28) = 453 : dmk2(28) = 4 : hhai(28) = 3732
        dmk(29) = 134 : dmk2(29) = 4 : hhai(29) = 3415
        dmk(30) = 536 : dmk2(30) = 4 : hhai(30) = 9335
        dmk(31) = 513 : dmk2(31) = 4 : hhai(31) = 6127
        dmk(32) = 514 : dmk2(32) = 4 : hhai(32) = 5145
        dmk(33) = 251 : dmk2(33) = 3 : hhai(33) = 3183
        dmk(34) = 135 : dmk2(34) = 3 : hhai(34) = 6976
        dmk(35) = 264 : dmk2(35) = 3 : hhai(35) = 6923
        dmk(36) = 235 : dmk2(36) = 3 : hhai(36) = 12723
        dmk(37) = 512 : dmk2(37) = 3 : hhai(37) = 13006
        dmk(38) = 315 : dmk2(38) = 3 : hhai(38) = 21473
        dmk(39) = 354 : dmk2(39) = 3 : hhai(39) = 11723
        dmk(40) = 142 : dmk2(40) = 3 : hhai(40) = 3500

        ' This loop must run after all 40 assignments, or sdmk would keep text from the previously
        ' loaded set. Because dmk already holds text, sdmk gets the same strings, so lookups by
        ' either array match.
        For i = 1 To 40
            ' Every code has three digits, so each sdmk entry is a three-character string. Codes
            ' with the same digits in another order, such as 145 at entry 1 and 154 at entry 6,
            ' stay separate strings.
            sdmk(i) = dmk(i).ToString()
        Next
    End Sub

    ''' <summary>
    ''' Loads the second preset set. The counters total 16+21+17+19+24+3 = 100, and frequencies run
    ''' from 11 down to 2.
    ''' </summary>
    Public Sub r5423()
        ' Unlike the first set, this key figure (236) matches none of the 40 codes below.
        kazz = 236
        ' As in the first set, aa(6) is the smallest counter at 3, and the other five make up the
        ' remaining 97.
        aa(1) = 16 : aa(2) = 21 : aa(3) = 17 : aa(4) = 19 : aa(5) = 24 : aa(6) = 3
        dmk(1) = 542 : dmk2(1) = 11 : hhai(1) = 3052
        dmk(2) = 254 : dmk2(2) = 7 : hhai(2) = 3071
        dmk(3) = 354 : dmk2(3) = 7 : hhai(3) = 9604
        dmk(4) = 541 : dmk2(4) = 7 : hhai(4) = 4651
        dmk(5) = 245 : dmk2(5) = 7 : hhai(5) = 3385
        dmk(6) = 234 : dmk2(6) = 6 : hhai(6) = 7383
        dmk(7) = 425 : dmk2(7) = 5 : hhai(7) = 6262
        dmk(8) = 524 : dmk2(8) = 5 : hhai(8) = 2912
        dmk(9) = 526 : dmk2(9) = 5 : hhai(9) = 10218
        dmk(10) = 213 : dmk2(10) = 5 : hhai(10) = 9408
        dmk(11) = 214 : dmk2(11) = 5 : hhai(11) = 6994
        dmk(12) = 342 : dmk2(12) = 4 : hhai(12) = 11237
        dmk(13) = 345 : dmk2(13) = 4 : hhai(13) = 2985
        dmk(14) = 154 : dmk2(14) = 4 : hhai(14) = 5007
        dmk(15) = 423 : dmk2(15) = 4 : hhai(15) = 5112
        dmk(16) = 235 : dmk2(16) = 4 : hhai(16) = 4842
        dmk(17) = 432 : dmk2(17) = 4 : hhai(17) = 5677
        dmk(18) = 435 : dmk2(18) = 4 : hhai(18) = 4147
        dmk(19) = 451 : dmk2(19) = 4 : hhai(19) = 3177
        dmk(20) = 513 : dmk2(20) = 4 : hhai(20) = 5305
        dmk(21) = 125 : dmk2(21) = 4 : hhai(21) = 3555
        dmk(22) = 251 : dmk2(22) = 4 : hhai(22) = 9242
        dmk(23) = 153 : dmk2(23) = 4 : hhai(23) = 8052
        dmk(24) = 324 : dmk2(24) = 4 : hhai(24) = 4545
        dmk(25) = 124 : dmk2(25) = 3 : hhai(25) = 2653
        ' The largest hhai values in this set sit in mid-list rows with frequency 3: 25000 here
        ' and 27316 at entry 33.
        dmk(26) = 312 : dmk2(26) = 3 : hhai(26) = 25000
        dmk(27) = 123 : dmk2(27) = 3 : hhai(27) = 7026
        dmk(28) = 241 : dmk2(28) = 3 : hhai(28) = 16616
        dmk(29) = 452 : dmk2(29) = 3 : hhai(29) = 2106
        dmk(30) = 243 : dmk2(30) = 3 : hhai(30) = 1646
        dmk(31) = 521 : dmk2(31) = 3 : hhai(31) = 8130
        dmk(32) = 523 : dmk2(32) = 3 : hhai(32) = 15510
        dmk(33) = 346 : dmk2(33) = 3 : hhai(33) = 27316
        dmk(34) = 132 : dmk2(34) = 3 : hhai(34) = 4543
        dmk(35) = 534 : dmk2(35) = 3 : hhai(35) = 4313
        dmk(36) = 421 : dmk2(36) = 3 : hhai(36) = 8160
        dmk(37) = 152 : dmk2(37) = 3 : hhai(37) = 6580
        dmk(38) = 543 : dmk2(38) = 3 : hhai(38) = 4806
        ' Only the last two rows fall to frequency 2. The frequencies of this set total 11 + 28 +
        ' 6 + 25 + 52 + 42 + 4 = 168, against 259 in the first set.
        dmk(39) = 253 : dmk2(39) = 2 : hhai(39) = 4090
        dmk(40) = 143 : dmk2(40) = 2 : hhai(40) = 5130
        For i = 1 To 40
            ' The text array is rebuilt for this set as well. If this loop is skipped, sdmk keeps
            ' the codes of whichever set was loaded before while dmk, dmk2 and hhai hold this one.
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Loads the third preset set. The counters total 16+23+6+26+25+4 = 100, and frequencies run
    ''' from 19 down to 5.
    ''' </summary>
    Public Sub r5426()
        ' The key figure 522 repeats the digit 2, and every code in this set uses three different
        ' digits, so it can never equal a code here.
        kazz = 522
        ' aa(4) and aa(5) together take 51 of the 100, while aa(3) falls to 6.
        aa(1) = 16 : aa(2) = 23 : aa(3) = 6 : aa(4) = 26 : aa(5) = 25 : aa(6) = 4
        ' This set has the highest frequencies of the three, 19 on this row down to 5, with a
        ' total of 351. All six orderings of 2, 4 and 5 appear as separate rows: entries 1 to 5
        ' and entry 27.
        dmk(1) = 245 : dmk2(1) = 19 : hhai(1) = 1639
        dmk(2) = 425 : dmk2(2) = 18 : hhai(2) = 3363
        dmk(3) = 452 : dmk2(3) = 18 : hhai(3) = 1784
        dmk(4) = 254 : dmk2(4) = 15 : hhai(4) = 2434
        dmk(5) = 542 : dmk2(5) = 15 : hhai(5) = 4911
        dmk(6) = 152 : dmk2(6) = 11 : hhai(6) = 4588
        dmk(7) = 451 : dmk2(7) = 11 : hhai(7) = 3938
        dmk(8) = 456 : dmk2(8) = 10 : hhai(8) = 3809
        dmk(9) = 526 : dmk2(9) = 10 : hhai(9) = 2682
        dmk(10) = 453 : dmk2(10) = 10 : hhai(10) = 5328
        dmk(11) = 251 : dmk2(11) = 9 : hhai(11) = 4896
        dmk(12) = 512 : dmk2(12) = 9 : hhai(12) = 3712
        dmk(13) = 156 : dmk2(13) = 9 : hhai(13) = 5356
        dmk(14) = 541 : dmk2(14) = 9 : hhai(14) = 3141
        dmk(15) = 154 : dmk2(15) = 9 : hhai(15) = 6236
        dmk(16) = 546 : dmk2(16) = 9 : hhai(16) = 4214
        dmk(17) = 521 : dmk2(17) = 8 : hhai(17) = 6363
        dmk(18) = 523 : dmk2(18) = 8 : hhai(18) = 6767
        dmk(19) = 435 : dmk2(19) = 8 : hhai(19) = 6352
        dmk(20) = 145 : dmk2(20) = 8 : hhai(20) = 4043
        dmk(21) = 465 : dmk2(21) = 8 : hhai(21) = 11143
        dmk(22) = 215 : dmk2(22) = 8 : hhai(22) = 3330
        dmk(23) = 426 : dmk2(23) = 7 : hhai(23) = 6150
        ' This row holds the largest hhai of the set, 15094, although its frequency is only 7. The
        ' next largest, 14184 at entry 39, has frequency 5.
        dmk(24) = 516 : dmk2(24) = 7 : hhai(24) = 15094
        dmk(25) = 241 : dmk2(25) = 7 : hhai(25) = 4795
        dmk(26) = 213 : dmk2(26) = 7 : hhai(26) = 7801
        dmk(27) = 524 : dmk2(27) = 7 : hhai(27) = 2115
        dmk(28) = 412 : dmk2(28) = 7 : hhai(28) = 6208
        dmk(29) = 415 : dmk2(29) = 7 : hhai(29) = 5422
        dmk(30) = 421 : dmk2(30) = 7 : hhai(30) = 9472
        dmk(31) = 246 : dmk2(31) = 7 : hhai(31) = 7068
        dmk(32) = 214 : dmk2(32) = 6 : hhai(32) = 8961
        dmk(33) = 543 : dmk2(33) = 6 : hhai(33) = 3433
        dmk(34) = 243 : dmk2(34) = 6 : hhai(34) = 4273
        dmk(35) = 564 : dmk2(35) = 6 : hhai(35) = 8096
        dmk(36) = 124 : dmk2(36) = 5 : hhai(36) = 5120
        dmk(37) = 256 : dmk2(37) = 5 : hhai(37) = 3772
        dmk(38) = 536 : dmk2(38) = 5 : hhai(38) = 8184
        dmk(39) = 264 : dmk2(39) = 5 : hhai(39) = 14184
        dmk(40) = 514 : dmk2(40) = 5 : hhai(40) = 7262
        For i = 1 To 40
            ' The same rebuild as in the other two sets. It keeps sdmk(i) in step with dmk(i) for
            ' every index from 1 to 40 after this set replaces the previous one.
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

End Class
