Partial Public Class Form2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each loader overwrites kazz, aa(1..6) and slots 1..40 of dmk, dmk2, hhai and sdmk, so the
    ''' last loader called defines the whole state. The arrays must already reach index 40 (aa index
    ''' 6) or these writes throw.
    ''' </summary>
    Sub r3251()
        ' kazz is assigned directly and not computed from the rows below. Here it is 287, while
        ' the dmk2 counts of slots 1..40 add up to 232, so code reading kazz cannot treat it as
        ' that sum.
        kazz = 287
        ' Only indexes 1..6 of aa are written and index 0 is left alone. These six values add up
        ' to 100 here, but to 99 in r3254 and r3256, so no fixed total holds across loaders.
        aa(1) = 25
        aa(2) = 26
        aa(3) = 30
        aa(4) = 5
        aa(5) = 11
        aa(6) = 3
        ' Integer literals are stored into String arrays by implicit conversion, which needs
        ' Option Strict Off. With it on, these lines do not compile. Slots run in descending order
        ' of dmk2 (14, 13, 13, 12 ...), so slot 1 is the most frequent. Ties have no set order.
        dmk(1) = 132
        ' dmk, dmk2 and hhai are parallel by index: slot 1 ties 132 to count 14 and to 2177.
        ' Moving a row means moving all three of its assignments together, or the values pair up
        ' wrongly.
        dmk2(1) = 14
        ' hhai has no order of its own. Slot 8 holds 8796 and slot 9 holds 2528, so only dmk2 can
        ' be relied on to be sorted.
        hhai(1) = 2177

        dmk(2) = 231
        dmk2(2) = 13
        hhai(2) = 2193

        dmk(3) = 315
        dmk2(3) = 13
        hhai(3) = 2162

        dmk(4) = 235
        dmk2(4) = 12
        hhai(4) = 1741

        dmk(5) = 325
        dmk2(5) = 12
        hhai(5) = 3068

        dmk(6) = 213
        dmk2(6) = 10
        hhai(6) = 1946

        dmk(7) = 123
        dmk2(7) = 8
        hhai(7) = 2128

        dmk(8) = 251
        dmk2(8) = 8
        hhai(8) = 8796

        dmk(9) = 135
        dmk2(9) = 8
        hhai(9) = 2528

        dmk(10) = 234
        dmk2(10) = 8
        hhai(10) = 6238

        dmk(11) = 352
        dmk2(11) = 8
        hhai(11) = 2991

        dmk(12) = 126
        dmk2(12) = 7
        hhai(12) = 5178

        dmk(13) = 312
        dmk2(13) = 6
        hhai(13) = 3356

        dmk(14) = 136
        dmk2(14) = 6
        hhai(14) = 9993

        dmk(15) = 356
        dmk2(15) = 6
        hhai(15) = 5628

        dmk(16) = 521
        dmk2(16) = 6
        hhai(16) = 11433

        dmk(17) = 152
        dmk2(17) = 5
        hhai(17) = 3696

        dmk(18) = 342
        dmk2(18) = 5
        hhai(18) = 4590

        dmk(19) = 125
        dmk2(19) = 5
        hhai(19) = 3262

        dmk(20) = 314
        dmk2(20) = 5
        hhai(20) = 5276

        dmk(21) = 215
        dmk2(21) = 5
        hhai(21) = 4200

        dmk(22) = 532
        dmk2(22) = 5
        hhai(22) = 2148

        dmk(23) = 351
        dmk2(23) = 4
        hhai(23) = 2835

        dmk(24) = 124
        dmk2(24) = 4
        hhai(24) = 2175

        dmk(25) = 354
        dmk2(25) = 4
        hhai(25) = 2560

        dmk(26) = 324
        dmk2(26) = 4
        hhai(26) = 7330

        dmk(27) = 214
        dmk2(27) = 4
        hhai(27) = 10027

        dmk(28) = 531
        dmk2(28) = 4
        hhai(28) = 4795

        dmk(29) = 236
        dmk2(29) = 4
        hhai(29) = 9877

        dmk(30) = 536
        dmk2(30) = 4
        hhai(30) = 9672

        dmk(31) = 326
        dmk2(31) = 3
        hhai(31) = 4336

        dmk(32) = 523
        dmk2(32) = 3
        hhai(32) = 3443

        dmk(33) = 134
        dmk2(33) = 3
        hhai(33) = 4080

        dmk(34) = 362
        dmk2(34) = 3
        hhai(34) = 15783

        dmk(35) = 513
        dmk2(35) = 3
        hhai(35) = 7806

        dmk(36) = 253
        dmk2(36) = 2
        hhai(36) = 1765

        dmk(37) = 256
        dmk2(37) = 2
        hhai(37) = 15405

        dmk(38) = 364
        dmk2(38) = 2
        hhai(38) = 34015

        dmk(39) = 423
        dmk2(39) = 2
        hhai(39) = 15770

        ' 98870 is the largest hhai value in this loader and still fits in Integer, so the literal
        ' needs no type suffix.
        dmk(40) = 436
        dmk2(40) = 2
        hhai(40) = 98870

        ' The bound 40 must match the number of slots filled above. A slot no loader ever assigned
        ' leaves dmk(i) as Nothing, and ToString throws. A slot filled only by an earlier loader
        ' would carry its old combination into sdmk.
        For i = 1 To 40
            ' For slot 1 this gives the text "132", so sdmk repeats dmk as text, slot for slot, in
            ' the same descending-count order.
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Same layout and ordering as r3251.
    ''' </summary>
    Sub r3254()
        ' kazz is 206 here, against a dmk2 total of 162, which again shows kazz is independent of
        ' the counts.
        kazz = 206
        aa(1) = 17
        aa(2) = 31
        aa(3) = 34
        aa(4) = 11
        aa(5) = 6
        ' An aa value can be 0.
        aa(6) = 0
        ' The top count in this loader is 12, not the 14 of r3251. Code after a loader should read
        ' dmk2(1) rather than assume a fixed top value.
        dmk(1) = 235
        dmk2(1) = 12
        hhai(1) = 1793
        dmk(2) = 352
        dmk2(2) = 12
        hhai(2) = 3168
        dmk(3) = 324
        dmk2(3) = 10
        hhai(3) = 1540
        dmk(4) = 325
        dmk2(4) = 9
        hhai(4) = 1196
        dmk(5) = 123
        dmk2(5) = 7
        hhai(5) = 2855
        dmk(6) = 125
        dmk2(6) = 6
        hhai(6) = 4430
        dmk(7) = 234
        dmk2(7) = 5
        hhai(7) = 1270
        dmk(8) = 132
        dmk2(8) = 5
        hhai(8) = 3934
        dmk(9) = 243
        dmk2(9) = 5
        hhai(9) = 3914
        dmk(10) = 253
        dmk2(10) = 5
        hhai(10) = 3024
        dmk(11) = 213
        dmk2(11) = 5
        hhai(11) = 1846
        dmk(12) = 214
        dmk2(12) = 5
        hhai(12) = 7456
        dmk(13) = 231
        dmk2(13) = 5
        hhai(13) = 2514
        dmk(14) = 254
        dmk2(14) = 4
        hhai(14) = 5915
        dmk(15) = 326
        dmk2(15) = 4
        hhai(15) = 2632
        dmk(16) = 346
        dmk2(16) = 4
        hhai(16) = 2205
        dmk(17) = 215
        dmk2(17) = 4
        hhai(17) = 5362
        dmk(18) = 435
        dmk2(18) = 4
        hhai(18) = 7652
        dmk(19) = 341
        dmk2(19) = 3
        hhai(19) = 5750
        dmk(20) = 342
        dmk2(20) = 3
        hhai(20) = 3840
        dmk(21) = 345
        dmk2(21) = 3
        hhai(21) = 2033
        dmk(22) = 246
        dmk2(22) = 3
        hhai(22) = 7363
        dmk(23) = 145
        dmk2(23) = 3
        hhai(23) = 18910
        dmk(24) = 362
        dmk2(24) = 3
        hhai(24) = 13916
        dmk(25) = 124
        dmk2(25) = 3
        hhai(25) = 1776
        dmk(26) = 135
        dmk2(26) = 2
        hhai(26) = 2270
        dmk(27) = 256
        dmk2(27) = 2
        hhai(27) = 16970
        dmk(28) = 261
        dmk2(28) = 2
        hhai(28) = 3070
        dmk(29) = 263
        dmk2(29) = 2
        hhai(29) = 13830
        dmk(30) = 312
        dmk2(30) = 2
        hhai(30) = 4280
        dmk(31) = 314
        dmk2(31) = 2
        hhai(31) = 4210
        dmk(32) = 354
        dmk2(32) = 2
        hhai(32) = 4250
        dmk(33) = 361
        dmk2(33) = 2
        hhai(33) = 26325
        dmk(34) = 143
        dmk2(34) = 2
        hhai(34) = 10515
        dmk(35) = 365
        dmk2(35) = 2
        hhai(35) = 21370
        dmk(36) = 412
        dmk2(36) = 2
        hhai(36) = 9675
        dmk(37) = 413
        dmk2(37) = 2
        hhai(37) = 28430
        dmk(38) = 431
        dmk2(38) = 2
        hhai(38) = 21170
        dmk(39) = 134
        dmk2(39) = 2
        hhai(39) = 1395
        ' 436 also sits in slot 40 of r3251, but with hhai 98870 instead of 20290. hhai therefore
        ' belongs to the loader, not to the dmk value.
        dmk(40) = 436
        dmk2(40) = 2
        hhai(40) = 20290
        ' This loop runs after all forty slots are assigned, so every sdmk entry is rebuilt from
        ' this loader's dmk values and none is left from an earlier call.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Same layout and ordering as r3251. Counts here reach 22.
    ''' </summary>
    Sub r3256()
        ' kazz is 504 here, against a dmk2 total of 345.
        kazz = 504
        aa(1) = 19
        aa(2) = 27
        aa(3) = 30
        aa(4) = 5
        aa(5) = 11
        aa(6) = 7
        dmk(1) = 235
        ' The counts go 22, 20, 15, so they need not be consecutive. Only the non-increasing order
        ' is kept.
        dmk2(1) = 22
        hhai(1) = 1702
        dmk(2) = 325
        dmk2(2) = 20
        hhai(2) = 1457
        dmk(3) = 326
        dmk2(3) = 15
        hhai(3) = 4417
        dmk(4) = 236
        dmk2(4) = 14
        hhai(4) = 1980
        dmk(5) = 213
        dmk2(5) = 13
        hhai(5) = 3833
        dmk(6) = 316
        dmk2(6) = 13
        hhai(6) = 6186
        dmk(7) = 234
        dmk2(7) = 12
        hhai(7) = 4742
        dmk(8) = 132
        dmk2(8) = 12
        hhai(8) = 3860
        dmk(9) = 123
        dmk2(9) = 12
        hhai(9) = 2512
        dmk(10) = 231
        dmk2(10) = 11
        hhai(10) = 3316
        dmk(11) = 315
        dmk2(11) = 10
        hhai(11) = 4388
        dmk(12) = 126
        dmk2(12) = 10
        hhai(12) = 5700
        dmk(13) = 356
        dmk2(13) = 10
        hhai(13) = 2653
        dmk(14) = 135
        dmk2(14) = 9
        hhai(14) = 5177
        dmk(15) = 312
        dmk2(15) = 9
        hhai(15) = 3226
        dmk(16) = 352
        dmk2(16) = 9
        hhai(16) = 2512
        dmk(17) = 324
        dmk2(17) = 9
        hhai(17) = 4455
        dmk(18) = 265
        dmk2(18) = 7
        hhai(18) = 15241
        dmk(19) = 345
        dmk2(19) = 7
        hhai(19) = 3274
        dmk(20) = 253
        dmk2(20) = 7
        hhai(20) = 4595
        dmk(21) = 354
        dmk2(21) = 7
        hhai(21) = 5634
        dmk(22) = 263
        dmk2(22) = 7
        hhai(22) = 11130
        dmk(23) = 365
        dmk2(23) = 7
        hhai(23) = 4924
        dmk(24) = 521
        dmk2(24) = 7
        hhai(24) = 9597
        dmk(25) = 245
        dmk2(25) = 6
        hhai(25) = 9340
        dmk(26) = 136
        dmk2(26) = 6
        hhai(26) = 2681
        dmk(27) = 124
        dmk2(27) = 6
        hhai(27) = 8023
        dmk(28) = 512
        dmk2(28) = 6
        hhai(28) = 18058
        dmk(29) = 125
        dmk2(29) = 6
        hhai(29) = 3588
        dmk(30) = 532
        dmk2(30) = 6
        hhai(30) = 6715
        dmk(31) = 243
        dmk2(31) = 5
        hhai(31) = 5620
        dmk(32) = 153
        dmk2(32) = 5
        hhai(32) = 8686
        dmk(33) = 251
        dmk2(33) = 5
        hhai(33) = 5842
        dmk(34) = 432
        dmk2(34) = 5
        hhai(34) = 18186
        dmk(35) = 342
        dmk2(35) = 5
        hhai(35) = 4752
        dmk(36) = 143
        dmk2(36) = 5
        hhai(36) = 4142
        dmk(37) = 523
        dmk2(37) = 5
        hhai(37) = 6764
        dmk(38) = 531
        dmk2(38) = 5
        hhai(38) = 27212
        dmk(39) = 254
        dmk2(39) = 5
        hhai(39) = 8570
        ' 623 appears in neither r3251 nor r3254, so loaders differ in which dmk values they hold,
        ' not only in their order.
        dmk(40) = 623
        dmk2(40) = 5
        hhai(40) = 8124
        ' Slots 31..40 all hold count 5, so the cutoff at 40 falls inside a run of equal counts.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
End Class
