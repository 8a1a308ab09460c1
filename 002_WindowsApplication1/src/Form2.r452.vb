Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one venue's tables. Every call rewrites the same slots 1 to 40 and aa 1 to 6, so
    ''' running another loader afterwards leaves nothing from the previous one; slot 0 is never
    ''' written.
    ''' </summary>
    Sub r4521()
        ' kazz is the one scalar each loader sets: 260 here, 194 in r4523 and 549 in r4526. None
        ' of the arrays is computed from it.
        kazz = 260
        ' aa(n) is entrant n's first-place figure; these six sum to 101 (27+19+7+30+15+3), while
        ' the other two loaders' sets sum to exactly 100.
        aa(1) = 27
        aa(2) = 19
        aa(3) = 7
        aa(4) = 30
        aa(5) = 15
        aa(6) = 3
        ' Each dmk entry is a three-digit finishing order with one digit from 1 to 6 per place,
        ' first place leading, so 425 means entrant 4 first, 2 second and 5 third.
        dmk(1) = 425
        ' dmk2 is the hit count and hhai the average payout for the order set on the line above;
        ' the entries run from the highest hit count down, and ties keep the listed order.
        dmk2(1) = 12 : hhai(1) = 1629
        ' Every order in this list uses three different entrants, and no order appears twice, so
        ' an order's text matches at most one of slots 1 to 40 within one loader.
        dmk(2) = 214
        ' 214 and 451 tie at 10 hits. 214 sits in slot 2 only because it is written first; its
        ' higher average (3664 against 2417) plays no part in the ordering.
        dmk2(2) = 10 : hhai(2) = 3664
        dmk(3) = 451
        dmk2(3) = 10 : hhai(3) = 2417
        dmk(4) = 415
        dmk2(4) = 8 : hhai(4) = 1657
        dmk(5) = 452
        dmk2(5) = 8 : hhai(5) = 2032
        dmk(6) = 145
        dmk2(6) = 7 : hhai(6) = 1452
        dmk(7) = 215
        dmk2(7) = 7 : hhai(7) = 5875
        dmk(8) = 142
        dmk2(8) = 6 : hhai(8) = 2085
        dmk(9) = 412
        dmk2(9) = 6 : hhai(9) = 1761
        dmk(10) = 143
        dmk2(10) = 6 : hhai(10) = 3143
        dmk(11) = 124
        dmk2(11) = 6 : hhai(11) = 2446
        dmk(12) = 152
        dmk2(12) = 6 : hhai(12) = 4895
        dmk(13) = 123
        dmk2(13) = 6 : hhai(13) = 4921
        dmk(14) = 541
        dmk2(14) = 6 : hhai(14) = 6255
        dmk(15) = 125
        dmk2(15) = 5 : hhai(15) = 2736
        dmk(16) = 154
        dmk2(16) = 5 : hhai(16) = 5994
        dmk(17) = 456
        dmk2(17) = 5 : hhai(17) = 5300
        dmk(18) = 514
        dmk2(18) = 5 : hhai(18) = 4872
        dmk(19) = 253
        ' Worked reading: 253 means entrant 2 first, 5 second and 3 third, hit 5 times with an
        ' average of 15826, far above the 1629 of the most frequent order, 425.
        dmk2(19) = 5 : hhai(19) = 15826
        dmk(20) = 134
        dmk2(20) = 4 : hhai(20) = 5437
        dmk(21) = 426
        dmk2(21) = 4 : hhai(21) = 10627
        dmk(22) = 432
        dmk2(22) = 4 : hhai(22) = 14457
        dmk(23) = 254
        dmk2(23) = 4 : hhai(23) = 2317
        dmk(24) = 241
        dmk2(24) = 4 : hhai(24) = 3582
        dmk(25) = 245
        dmk2(25) = 4 : hhai(25) = 2377
        dmk(26) = 421
        dmk2(26) = 4 : hhai(26) = 7192
        dmk(27) = 423
        dmk2(27) = 4 : hhai(27) = 11555
        dmk(28) = 542
        dmk2(28) = 4 : hhai(28) = 3870
        dmk(29) = 543
        dmk2(29) = 4 : hhai(29) = 9982
        dmk(30) = 216
        dmk2(30) = 3 : hhai(30) = 12340
        dmk(31) = 213
        dmk2(31) = 3 : hhai(31) = 7800
        dmk(32) = 521
        dmk2(32) = 3 : hhai(32) = 4400
        dmk(33) = 524
        dmk2(33) = 3 : hhai(33) = 2486
        dmk(34) = 534
        ' 534 carries this loader's largest average, 17270, on only 3 hits, while slot 1 holds
        ' 1629.
        dmk2(34) = 3 : hhai(34) = 17270
        dmk(35) = 153
        dmk2(35) = 3 : hhai(35) = 7076
        dmk(36) = 246
        dmk2(36) = 3 : hhai(36) = 6140
        dmk(37) = 126
        dmk2(37) = 3 : hhai(37) = 6860
        dmk(38) = 324
        dmk2(38) = 2 : hhai(38) = 13520
        dmk(39) = 436
        dmk2(39) = 2 : hhai(39) = 10305
        dmk(40) = 325
        dmk2(40) = 2 : hhai(40) = 8395
        ' Puts the text of all 40 orders into sdmk, so readers of sdmk see the same values as dmk.
        For az = 1 To 40
            ' An Integer here converts to plain digits, so each sdmk entry is three characters
            ' such as "425", one character per place.
            sdmk(az) = dmk(az).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout as r4521, with 40 orders and aa indexed by entrant number.
    ''' </summary>
    Sub r4523()
        kazz = 194
        ' These six figures sum to exactly 100 (15+27+10+32+14+2), with entrant 4 highest at 32
        ' and entrant 6 lowest at 2.
        aa(1) = 15
        aa(2) = 27
        aa(3) = 10
        aa(4) = 32
        aa(5) = 14
        aa(6) = 2
        ' As in r4521, 425 heads the list, here with 10 hits at an average of 2093. The counts
        ' below it fall from 7 to 2.
        dmk(1) = 425
        dmk2(1) = 10 : hhai(1) = 2093
        dmk(2) = 245
        dmk2(2) = 7 : hhai(2) = 2668
        dmk(3) = 452
        dmk2(3) = 7 : hhai(3) = 3218
        dmk(4) = 435
        dmk2(4) = 6 : hhai(4) = 3650
        dmk(5) = 542
        dmk2(5) = 6 : hhai(5) = 5886
        dmk(6) = 254
        dmk2(6) = 5 : hhai(6) = 2488
        dmk(7) = 421
        dmk2(7) = 5 : hhai(7) = 3312
        dmk(8) = 234
        dmk2(8) = 5 : hhai(8) = 6808
        dmk(9) = 432
        dmk2(9) = 5 : hhai(9) = 3918
        dmk(10) = 241
        dmk2(10) = 5 : hhai(10) = 3076
        dmk(11) = 451
        dmk2(11) = 5 : hhai(11) = 6202
        dmk(12) = 243
        dmk2(12) = 5 : hhai(12) = 3642
        dmk(13) = 453
        dmk2(13) = 5 : hhai(13) = 5154
        dmk(14) = 456
        dmk2(14) = 5 : hhai(14) = 2124
        dmk(15) = 142
        dmk2(15) = 5 : hhai(15) = 2532
        dmk(16) = 125
        dmk2(16) = 4 : hhai(16) = 5397
        dmk(17) = 246
        dmk2(17) = 4 : hhai(17) = 4147
        dmk(18) = 145
        dmk2(18) = 4 : hhai(18) = 3847
        dmk(19) = 215
        dmk2(19) = 4 : hhai(19) = 5470
        dmk(20) = 415
        dmk2(20) = 3 : hhai(20) = 3443
        dmk(21) = 123
        dmk2(21) = 3 : hhai(21) = 7736
        dmk(22) = 251
        dmk2(22) = 3 : hhai(22) = 7060
        dmk(23) = 216
        dmk2(23) = 3 : hhai(23) = 9243
        dmk(24) = 523
        dmk2(24) = 3 : hhai(24) = 12390
        dmk(25) = 524
        dmk2(25) = 3 : hhai(25) = 2163
        dmk(26) = 534
        dmk2(26) = 3 : hhai(26) = 2550
        dmk(27) = 342
        dmk2(27) = 3 : hhai(27) = 3203
        dmk(28) = 231
        dmk2(28) = 2 : hhai(28) = 13625
        dmk(29) = 154
        dmk2(29) = 2 : hhai(29) = 4770
        dmk(30) = 236
        dmk2(30) = 2 : hhai(30) = 5595
        dmk(31) = 426
        dmk2(31) = 2 : hhai(31) = 3295
        dmk(32) = 253
        dmk2(32) = 2 : hhai(32) = 6375
        dmk(33) = 124
        dmk2(33) = 2 : hhai(33) = 1775
        dmk(34) = 264
        ' 264 has this loader's largest average, 20180, on just 2 hits.
        dmk2(34) = 2 : hhai(34) = 20180
        dmk(35) = 312
        dmk2(35) = 2 : hhai(35) = 10085
        dmk(36) = 314
        dmk2(36) = 2 : hhai(36) = 3315
        dmk(37) = 146
        dmk2(37) = 2 : hhai(37) = 3385
        dmk(38) = 512
        dmk2(38) = 2 : hhai(38) = 2825
        dmk(39) = 352
        dmk2(39) = 2 : hhai(39) = 12100
        dmk(40) = 362
        ' The ties at 2 hits fill slots 28 to 40, the longest run of equal counts in this list,
        ' and they keep the order in which they are written.
        dmk2(40) = 2 : hhai(40) = 19280
        For az = 1 To 40
            sdmk(az) = dmk(az).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout again; the hit counts here run from 25 down to 5.
    ''' </summary>
    Sub r4526()
        ' kazz is 549 here, the largest of the three loaders, and the hit counts are larger
        ' throughout as well.
        kazz = 549
        aa(1) = 16
        aa(2) = 20
        aa(3) = 5
        aa(4) = 36
        aa(5) = 18
        ' These sum to 100 (16+20+5+36+18+5). Entrants 3 and 6 share the lowest figure, 5, and
        ' entrant 4 leads at 36.
        aa(6) = 5
        ' The order in slot 1 changes here: 452 leads with 25 hits, while 425, first in the other
        ' two loaders, drops to slot 2 with 20.
        dmk(1) = 452
        dmk2(1) = 25 : hhai(1) = 1865
        dmk(2) = 425
        dmk2(2) = 20 : hhai(2) = 2558
        dmk(3) = 451
        dmk2(3) = 20 : hhai(3) = 5474
        dmk(4) = 245
        dmk2(4) = 20 : hhai(4) = 1950
        dmk(5) = 456
        dmk2(5) = 18 : hhai(5) = 2741
        dmk(6) = 426
        dmk2(6) = 17 : hhai(6) = 3478
        dmk(7) = 145
        dmk2(7) = 16 : hhai(7) = 3288
        dmk(8) = 412
        dmk2(8) = 12 : hhai(8) = 3467
        dmk(9) = 254
        dmk2(9) = 12 : hhai(9) = 4405
        dmk(10) = 524
        ' Slots 8 to 10 tie at 12 hits, and 412 stays ahead of 254 and 524 only because it is
        ' written first.
        dmk2(10) = 12 : hhai(10) = 3185
        dmk(11) = 246
        dmk2(11) = 11 : hhai(11) = 2702
        dmk(12) = 542
        dmk2(12) = 11 : hhai(12) = 4238
        dmk(13) = 465
        dmk2(13) = 10 : hhai(13) = 4697
        dmk(14) = 423
        dmk2(14) = 10 : hhai(14) = 4925
        dmk(15) = 421
        dmk2(15) = 10 : hhai(15) = 4793
        dmk(16) = 546
        dmk2(16) = 10 : hhai(16) = 4494
        dmk(17) = 526
        dmk2(17) = 9 : hhai(17) = 9355
        dmk(18) = 241
        dmk2(18) = 9 : hhai(18) = 4713
        dmk(19) = 142
        dmk2(19) = 9 : hhai(19) = 2637
        dmk(20) = 152
        dmk2(20) = 8 : hhai(20) = 13936
        dmk(21) = 256
        dmk2(21) = 8 : hhai(21) = 11043
        dmk(22) = 125
        dmk2(22) = 8 : hhai(22) = 6813
        dmk(23) = 251
        dmk2(23) = 7 : hhai(23) = 7597
        dmk(24) = 543
        dmk2(24) = 7 : hhai(24) = 7178
        dmk(25) = 124
        dmk2(25) = 7 : hhai(25) = 4008
        dmk(26) = 415
        dmk2(26) = 6 : hhai(26) = 5063
        dmk(27) = 461
        dmk2(27) = 6 : hhai(27) = 10675
        dmk(28) = 463
        dmk2(28) = 6 : hhai(28) = 11953
        dmk(29) = 416
        dmk2(29) = 6 : hhai(29) = 6853
        dmk(30) = 516
        dmk2(30) = 6 : hhai(30) = 15756
        dmk(31) = 432
        ' Among the twelve orders tied at 6 hits in slots 26 to 37, 432 has this loader's largest
        ' average, 16413.
        dmk2(31) = 6 : hhai(31) = 16413
        dmk(32) = 435
        dmk2(32) = 6 : hhai(32) = 14670
        dmk(33) = 536
        dmk2(33) = 6 : hhai(33) = 12901
        dmk(34) = 541
        dmk2(34) = 6 : hhai(34) = 7510
        dmk(35) = 214
        dmk2(35) = 6 : hhai(35) = 4270
        dmk(36) = 154
        dmk2(36) = 6 : hhai(36) = 6296
        dmk(37) = 453
        dmk2(37) = 6 : hhai(37) = 3111
        dmk(38) = 235
        dmk2(38) = 5 : hhai(38) = 4594
        dmk(39) = 462
        dmk2(39) = 5 : hhai(39) = 12466
        dmk(40) = 264
        dmk2(40) = 5 : hhai(40) = 5596
        For az = 1 To 40
            ' This is the same copy as in the other loaders, run last so that sdmk reflects this
            ' loader's 40 orders rather than the previous loader's.
            sdmk(az) = dmk(az).ToString
        Next
    End Sub
End Class
