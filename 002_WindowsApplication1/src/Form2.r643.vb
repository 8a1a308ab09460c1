' Holds three routines that each load a fixed table into shared form-level state: a single count
' in kazz, six values in aa(1..6), and forty rows spread across the parallel arrays dmk, dmk2 and
' hhai, after which dmk is mirrored as text into sdmk. The routines take no arguments and return
' nothing, so callers must run one of them before reading those arrays. A later call fully
' replaces rows 1 to 40 written by an earlier one. None of the routines reads these arrays, so the
' only effect of call order is that the last call's values remain.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each row k pairs dmk(k), dmk2(k) and hhai(k). Rows are listed with dmk2 never increasing,
    ''' here from 8 down to 2, and ties keep their written order.
    ''' </summary>
    Public Sub r6431()
        ' kazz is assigned as a literal, not computed from dmk2 or hhai, so editing rows does not
        ' change it.
        kazz = 204

        ' Only indexes 1 to 6 of aa are written, so index 0 and any higher slot keep whatever an
        ' earlier call or initialiser left there.
        aa(1) = 25 : aa(2) = 9 : aa(3) = 19 : aa(4) = 24 : aa(5) = 4 : aa(6) = 19


        ' Every dmk value in all three routines is a three-digit number made of distinct digits
        ' from 1 to 6, and no value repeats within one routine, so each dmk value identifies
        ' exactly one row of that routine.
        dmk(1) = 346 : dmk2(1) = 8 : hhai(1) = 3707
        dmk(2) = 416 : dmk2(2) = 8 : hhai(2) = 4046
        dmk(3) = 146 : dmk2(3) = 7 : hhai(3) = 1441
        dmk(4) = 613 : dmk2(4) = 7 : hhai(4) = 5564
        dmk(5) = 164 : dmk2(5) = 6 : hhai(5) = 3408
        dmk(6) = 165 : dmk2(6) = 6 : hhai(6) = 5588
        dmk(7) = 341 : dmk2(7) = 6 : hhai(7) = 6568
        dmk(8) = 634 : dmk2(8) = 6 : hhai(8) = 3138
        dmk(9) = 413 : dmk2(9) = 5 : hhai(9) = 5672
        dmk(10) = 314 : dmk2(10) = 5 : hhai(10) = 4448
        dmk(11) = 461 : dmk2(11) = 5 : hhai(11) = 3872
        dmk(12) = 463 : dmk2(12) = 5 : hhai(12) = 1652
        dmk(13) = 136 : dmk2(13) = 5 : hhai(13) = 3800
        dmk(14) = 162 : dmk2(14) = 5 : hhai(14) = 7892
        dmk(15) = 643 : dmk2(15) = 5 : hhai(15) = 2918
        dmk(16) = 134 : dmk2(16) = 4 : hhai(16) = 5412
        dmk(17) = 361 : dmk2(17) = 4 : hhai(17) = 3192
        dmk(18) = 124 : dmk2(18) = 4 : hhai(18) = 7177
        dmk(19) = 342 : dmk2(19) = 3 : hhai(19) = 11750
        dmk(20) = 423 : dmk2(20) = 3 : hhai(20) = 23026
        dmk(21) = 426 : dmk2(21) = 3 : hhai(21) = 7320
        dmk(22) = 435 : dmk2(22) = 3 : hhai(22) = 10663
        dmk(23) = 261 : dmk2(23) = 3 : hhai(23) = 8260
        dmk(24) = 356 : dmk2(24) = 3 : hhai(24) = 11766
        dmk(25) = 135 : dmk2(25) = 3 : hhai(25) = 2706
        dmk(26) = 623 : dmk2(26) = 3 : hhai(26) = 11056
        dmk(27) = 631 : dmk2(27) = 3 : hhai(27) = 10513
        dmk(28) = 216 : dmk2(28) = 3 : hhai(28) = 3493
        dmk(29) = 415 : dmk2(29) = 3 : hhai(29) = 2476
        dmk(30) = 425 : dmk2(30) = 2 : hhai(30) = 29650
        dmk(31) = 251 : dmk2(31) = 2 : hhai(31) = 27185
        dmk(32) = 431 : dmk2(32) = 2 : hhai(32) = 5290
        dmk(33) = 125 : dmk2(33) = 2 : hhai(33) = 16560
        dmk(34) = 263 : dmk2(34) = 2 : hhai(34) = 14850
        dmk(35) = 362 : dmk2(35) = 2 : hhai(35) = 3485
        dmk(36) = 465 : dmk2(36) = 2 : hhai(36) = 3430
        dmk(37) = 563 : dmk2(37) = 2 : hhai(37) = 13310
        dmk(38) = 412 : dmk2(38) = 2 : hhai(38) = 5115
        dmk(39) = 145 : dmk2(39) = 2 : hhai(39) = 3805
        dmk(40) = 316 : dmk2(40) = 2 : hhai(40) = 3860

        ' The text copy is rebuilt after the numbers so that sdmk(k) matches dmk(k); for example,
        ' dmk(1) = 346 gives sdmk(1) = "346". Adding a row past 40 means raising this bound as
        ' well, or the new row has no string form.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Uses the same layout as r6431 with a narrower spread. dmk2 falls from 4 to 1, and rows 20 to
    ''' 40 all share dmk2 = 1.
    ''' </summary>
    Public Sub r6432()
        kazz = 83

        aa(1) = 10 : aa(2) = 18 : aa(3) = 27 : aa(4) = 22 : aa(5) = 4 : aa(6) = 20


        dmk(1) = 346 : dmk2(1) = 4 : hhai(1) = 2137
        dmk(2) = 623 : dmk2(2) = 4 : hhai(2) = 3892
        dmk(3) = 342 : dmk2(3) = 3 : hhai(3) = 5226
        dmk(4) = 216 : dmk2(4) = 3 : hhai(4) = 8730
        dmk(5) = 463 : dmk2(5) = 3 : hhai(5) = 2623
        dmk(6) = 312 : dmk2(6) = 3 : hhai(6) = 2720
        dmk(7) = 314 : dmk2(7) = 2 : hhai(7) = 7255
        dmk(8) = 126 : dmk2(8) = 2 : hhai(8) = 5195
        dmk(9) = 345 : dmk2(9) = 2 : hhai(9) = 7135
        dmk(10) = 235 : dmk2(10) = 2 : hhai(10) = 8810
        dmk(11) = 364 : dmk2(11) = 2 : hhai(11) = 3770
        dmk(12) = 413 : dmk2(12) = 2 : hhai(12) = 7630
        dmk(13) = 435 : dmk2(13) = 2 : hhai(13) = 23920
        dmk(14) = 461 : dmk2(14) = 2 : hhai(14) = 9405
        dmk(15) = 251 : dmk2(15) = 2 : hhai(15) = 8195
        dmk(16) = 613 : dmk2(16) = 2 : hhai(16) = 16225
        dmk(17) = 614 : dmk2(17) = 2 : hhai(17) = 8350
        dmk(18) = 143 : dmk2(18) = 2 : hhai(18) = 2370
        dmk(19) = 634 : dmk2(19) = 2 : hhai(19) = 2250
        ' From this row on every dmk2 is 1, and the tied rows are neither sorted by dmk nor by
        ' hhai.
        dmk(20) = 315 : dmk2(20) = 1 : hhai(20) = 10080
        dmk(21) = 316 : dmk2(21) = 1 : hhai(21) = 2520
        dmk(22) = 324 : dmk2(22) = 1 : hhai(22) = 6570
        dmk(23) = 326 : dmk2(23) = 1 : hhai(23) = 10180
        dmk(24) = 341 : dmk2(24) = 1 : hhai(24) = 2480
        dmk(25) = 214 : dmk2(25) = 1 : hhai(25) = 11790
        dmk(26) = 215 : dmk2(26) = 1 : hhai(26) = 20220
        dmk(27) = 136 : dmk2(27) = 1 : hhai(27) = 3130
        dmk(28) = 351 : dmk2(28) = 1 : hhai(28) = 56330
        dmk(29) = 231 : dmk2(29) = 1 : hhai(29) = 4910
        dmk(30) = 412 : dmk2(30) = 1 : hhai(30) = 7170
        dmk(31) = 142 : dmk2(31) = 1 : hhai(31) = 1560
        dmk(32) = 415 : dmk2(32) = 1 : hhai(32) = 22270
        dmk(33) = 426 : dmk2(33) = 1 : hhai(33) = 17160
        dmk(34) = 431 : dmk2(34) = 1 : hhai(34) = 11990
        dmk(35) = 432 : dmk2(35) = 1 : hhai(35) = 30980
        dmk(36) = 236 : dmk2(36) = 1 : hhai(36) = 1560
        dmk(37) = 436 : dmk2(37) = 1 : hhai(37) = 6040
        dmk(38) = 453 : dmk2(38) = 1 : hhai(38) = 5640
        dmk(39) = 245 : dmk2(39) = 1 : hhai(39) = 25150
        dmk(40) = 462 : dmk2(40) = 1 : hhai(40) = 1010

        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' This is the largest of the three sets: dmk2 runs from 27 down to 5, and kazz is 590.
    ''' </summary>
    Public Sub r6435()
        kazz = 590

        aa(1) = 16 : aa(2) = 8 : aa(3) = 22 : aa(4) = 24 : aa(5) = 8 : aa(6) = 21

        ' Ties in dmk2, such as rows 2 and 3 both at 19, have no secondary ordering by dmk or
        ' hhai. Code reading these rows must not rely on one.
        dmk(1) = 463 : dmk2(1) = 27 : hhai(1) = 4678
        dmk(2) = 436 : dmk2(2) = 19 : hhai(2) = 3277
        dmk(3) = 634 : dmk2(3) = 19 : hhai(3) = 1991
        dmk(4) = 345 : dmk2(4) = 18 : hhai(4) = 4990
        dmk(5) = 364 : dmk2(5) = 16 : hhai(5) = 2915
        dmk(6) = 346 : dmk2(6) = 15 : hhai(6) = 3185
        dmk(7) = 645 : dmk2(7) = 13 : hhai(7) = 4140
        dmk(8) = 643 : dmk2(8) = 12 : hhai(8) = 2081
        dmk(9) = 361 : dmk2(9) = 11 : hhai(9) = 5681
        dmk(10) = 426 : dmk2(10) = 10 : hhai(10) = 10671
        dmk(11) = 314 : dmk2(11) = 9 : hhai(11) = 6236
        dmk(12) = 465 : dmk2(12) = 9 : hhai(12) = 3483
        dmk(13) = 341 : dmk2(13) = 9 : hhai(13) = 7035
        dmk(14) = 163 : dmk2(14) = 9 : hhai(14) = 5174
        dmk(15) = 164 : dmk2(15) = 9 : hhai(15) = 10112
        dmk(16) = 563 : dmk2(16) = 8 : hhai(16) = 16365
        dmk(17) = 162 : dmk2(17) = 8 : hhai(17) = 11098
        dmk(18) = 416 : dmk2(18) = 8 : hhai(18) = 11166
        dmk(19) = 134 : dmk2(19) = 8 : hhai(19) = 3458
        dmk(20) = 456 : dmk2(20) = 7 : hhai(20) = 8501
        dmk(21) = 461 : dmk2(21) = 7 : hhai(21) = 4988
        dmk(22) = 356 : dmk2(22) = 7 : hhai(22) = 8281
        dmk(23) = 316 : dmk2(23) = 7 : hhai(23) = 8261
        dmk(24) = 325 : dmk2(24) = 7 : hhai(24) = 21691
        dmk(25) = 613 : dmk2(25) = 7 : hhai(25) = 4088
        dmk(26) = 631 : dmk2(26) = 7 : hhai(26) = 5082
        dmk(27) = 143 : dmk2(27) = 7 : hhai(27) = 4415
        dmk(28) = 642 : dmk2(28) = 7 : hhai(28) = 3762
        dmk(29) = 146 : dmk2(29) = 7 : hhai(29) = 2281
        dmk(30) = 136 : dmk2(30) = 7 : hhai(30) = 2487
        dmk(31) = 654 : dmk2(31) = 7 : hhai(31) = 3940
        dmk(32) = 632 : dmk2(32) = 6 : hhai(32) = 3853
        dmk(33) = 546 : dmk2(33) = 6 : hhai(33) = 11001
        dmk(34) = 635 : dmk2(34) = 6 : hhai(34) = 4970
        dmk(35) = 462 : dmk2(35) = 6 : hhai(35) = 4073
        dmk(36) = 432 : dmk2(36) = 6 : hhai(36) = 10376
        dmk(37) = 615 : dmk2(37) = 6 : hhai(37) = 7496
        dmk(38) = 413 : dmk2(38) = 6 : hhai(38) = 4951
        dmk(39) = 624 : dmk2(39) = 5 : hhai(39) = 8788
        dmk(40) = 153 : dmk2(40) = 5 : hhai(40) = 12360

        ' This is the same 1-to-40 mirror as in the other routines. All three routines must keep
        ' the same row count for sdmk to stay in step with dmk.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

End Class
