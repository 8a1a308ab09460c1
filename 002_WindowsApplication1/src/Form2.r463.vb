' Fills the form's shared tables with one of three fixed data sets, depending on which of the
' three methods is called. Each method sets the single value kazz and six values in aa at indices
' 1 to 6. It then writes 40 rows into the parallel arrays dmk, dmk2 and hhai at indices 1 to 40,
' with one index tying a row together across the three arrays, and finally rebuilds sdmk as the
' text form of dmk. All three methods write exactly the same indices and never index 0, so each
' call fully replaces the previous set in those slots and the most recent call decides the values
' present.
Imports System.IO.Ports
Imports System
Imports Microsoft.Win32

Partial Public Class Form2
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Loads the first data set. Its rows are listed in non-increasing order of dmk2, from 12 in
    ''' row 1 down to 2 in rows 30 to 40, while hhai follows no order.
    ''' </summary>
    Public Sub r4631()

        ' kazz holds one value per set, 218 here, against 67 and 453 in the other two loaders.
        kazz = 218

        ' aa is written at indices 1 to 6 only, so the aa array must already hold index 6 or the
        ' first out-of-range write throws IndexOutOfRangeException.
        aa(1) = 31
        aa(2) = 6
        aa(3) = 21
        aa(4) = 28
        aa(5) = 3
        aa(6) = 12


        ' Each group of three lines is one row: dmk, dmk2 and hhai at the same index belong
        ' together, so editing a row means changing all three arrays at that index to keep them
        ' aligned.
        dmk(1) = 136
        dmk2(1) = 12
        hhai(1) = 2292

        dmk(2) = 436
        dmk2(2) = 10
        hhai(2) = 2045

        dmk(3) = 416
        dmk2(3) = 9
        hhai(3) = 1907

        dmk(4) = 143
        dmk2(4) = 7
        hhai(4) = 2152

        dmk(5) = 346
        dmk2(5) = 7
        hhai(5) = 1612

        dmk(6) = 132
        dmk2(6) = 7
        hhai(6) = 7138

        dmk(7) = 124
        dmk2(7) = 7
        hhai(7) = 5727

        dmk(8) = 634
        dmk2(8) = 7
        hhai(8) = 5157

        dmk(9) = 341
        dmk2(9) = 6
        hhai(9) = 3386

        dmk(10) = 123
        dmk2(10) = 6
        hhai(10) = 2940

        dmk(11) = 461
        dmk2(11) = 6
        hhai(11) = 2065

        dmk(12) = 413
        dmk2(12) = 6
        hhai(12) = 2888

        dmk(13) = 345
        dmk2(13) = 5
        hhai(13) = 5204

        dmk(14) = 342
        dmk2(14) = 5
        hhai(14) = 5788

        dmk(15) = 631
        dmk2(15) = 5
        hhai(15) = 8512

        dmk(16) = 431
        dmk2(16) = 5
        hhai(16) = 3314

        dmk(17) = 314
        dmk2(17) = 4
        hhai(17) = 1757

        dmk(18) = 463
        dmk2(18) = 4
        hhai(18) = 2200

        dmk(19) = 134
        dmk2(19) = 4
        hhai(19) = 3710

        dmk(20) = 312
        dmk2(20) = 4
        hhai(20) = 14620

        dmk(21) = 641
        dmk2(21) = 4
        hhai(21) = 3805

        dmk(22) = 145
        dmk2(22) = 3
        hhai(22) = 3876

        dmk(23) = 361
        dmk2(23) = 3
        hhai(23) = 4866

        dmk(24) = 462
        dmk2(24) = 3
        hhai(24) = 3716

        dmk(25) = 364
        dmk2(25) = 3
        hhai(25) = 3066

        dmk(26) = 465
        dmk2(26) = 3
        hhai(26) = 2410

        dmk(27) = 163
        dmk2(27) = 3
        hhai(27) = 9816

        dmk(28) = 165
        dmk2(28) = 3
        hhai(28) = 6976

        dmk(29) = 135
        dmk2(29) = 3
        hhai(29) = 5663

        dmk(30) = 142
        dmk2(30) = 2
        hhai(30) = 2150

        dmk(31) = 316
        dmk2(31) = 2
        hhai(31) = 3030

        dmk(32) = 425
        dmk2(32) = 2
        hhai(32) = 7000

        dmk(33) = 164
        dmk2(33) = 2
        hhai(33) = 3920

        dmk(34) = 432
        dmk2(34) = 2
        hhai(34) = 11165

        dmk(35) = 146
        dmk2(35) = 2
        hhai(35) = 1665

        dmk(36) = 451
        dmk2(36) = 2
        hhai(36) = 3005

        dmk(37) = 453
        dmk2(37) = 2
        hhai(37) = 16055

        dmk(38) = 213
        dmk2(38) = 2
        hhai(38) = 10000

        dmk(39) = 215
        dmk2(39) = 2
        hhai(39) = 2985

        dmk(40) = 351
        dmk2(40) = 2
        hhai(40) = 8035


        ' Converts each dmk entry to its string form in sdmk at the same index, for example dmk(1)
        ' = 136 gives sdmk(1) = "136". The bound 40 matches the row count above; a lower bound
        ' would leave text from an earlier call in the upper slots of sdmk.
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next


    End Sub


    ''' <summary>
    ''' Loads the second data set, with kazz 67 and aa set to 19, 16, 24, 27, 3, 10. Its dmk2 column
    ''' is the smallest of the three, running 4, 4, 3, 3, then 2 for rows 5 to 15 and 1 for rows 16
    ''' to 40, again in non-increasing order.
    ''' </summary>
    Public Sub r4632()
        ' This value is assigned before any array writes, so kazz changes even if a later array
        ' write fails.
        kazz = 67

        aa(1) = 19
        aa(2) = 16
        aa(3) = 24
        aa(4) = 27
        aa(5) = 3
        aa(6) = 10


        ' Row 1 pairs the largest dmk2 in this set, 4, with hhai 15130. hhai here ranges from 655
        ' in row 13 to 44900 in row 20 and carries no ordering.
        dmk(1) = 324
        dmk2(1) = 4
        hhai(1) = 15130

        dmk(2) = 341
        dmk2(2) = 4
        hhai(2) = 3475

        dmk(3) = 146
        dmk2(3) = 3
        hhai(3) = 9053

        dmk(4) = 463
        dmk2(4) = 3
        hhai(4) = 1690

        dmk(5) = 246
        dmk2(5) = 2
        hhai(5) = 14455

        dmk(6) = 316
        dmk2(6) = 2
        hhai(6) = 7215

        dmk(7) = 143
        dmk2(7) = 2
        hhai(7) = 3165

        dmk(8) = 216
        dmk2(8) = 2
        hhai(8) = 3175

        dmk(9) = 346
        dmk2(9) = 2
        hhai(9) = 1525

        dmk(10) = 412
        dmk2(10) = 2
        hhai(10) = 4200

        dmk(11) = 432
        dmk2(11) = 2
        hhai(11) = 3385

        dmk(12) = 456
        dmk2(12) = 2
        hhai(12) = 4270

        dmk(13) = 461
        dmk2(13) = 2
        hhai(13) = 655

        dmk(14) = 245
        dmk2(14) = 2
        hhai(14) = 8995

        dmk(15) = 546
        dmk2(15) = 2
        hhai(15) = 3325

        dmk(16) = 145
        dmk2(16) = 1
        hhai(16) = 5570

        dmk(17) = 256
        dmk2(17) = 1
        hhai(17) = 40570

        dmk(18) = 264
        dmk2(18) = 1
        hhai(18) = 3730

        dmk(19) = 315
        dmk2(19) = 1
        hhai(19) = 12630

        dmk(20) = 135
        dmk2(20) = 1
        hhai(20) = 44900

        dmk(21) = 153
        dmk2(21) = 1
        hhai(21) = 31480

        dmk(22) = 156
        dmk2(22) = 1
        hhai(22) = 7460

        dmk(23) = 163
        dmk2(23) = 1
        hhai(23) = 35080

        dmk(24) = 354
        dmk2(24) = 1
        hhai(24) = 14320

        dmk(25) = 362
        dmk2(25) = 1
        hhai(25) = 8780

        dmk(26) = 365
        dmk2(26) = 1
        hhai(26) = 19450

        dmk(27) = 164
        dmk2(27) = 1
        hhai(27) = 2360

        dmk(28) = 413
        dmk2(28) = 1
        hhai(28) = 6560

        dmk(29) = 415
        dmk2(29) = 1
        hhai(29) = 2840

        dmk(30) = 426
        dmk2(30) = 1
        hhai(30) = 1430

        dmk(31) = 214
        dmk2(31) = 1
        hhai(31) = 4790

        dmk(32) = 435
        dmk2(32) = 1
        hhai(32) = 5380

        dmk(33) = 436
        dmk2(33) = 1
        hhai(33) = 1600

        dmk(34) = 451
        dmk2(34) = 1
        hhai(34) = 27690

        dmk(35) = 136
        dmk2(35) = 1
        hhai(35) = 14380

        dmk(36) = 231
        dmk2(36) = 1
        hhai(36) = 7620

        dmk(37) = 234
        dmk2(37) = 1
        hhai(37) = 7810

        dmk(38) = 465
        dmk2(38) = 1
        hhai(38) = 2280

        dmk(39) = 123
        dmk2(39) = 1
        hhai(39) = 1350

        dmk(40) = 613
        dmk2(40) = 1
        hhai(40) = 14760


        ' Same conversion as in r4631. sdmk keeps whatever text the last loop wrote, so it must be
        ' rebuilt after dmk changes.
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next

    End Sub

    ''' <summary>
    ''' Loads the third data set, with kazz 453 and aa set to 17, 9, 20, 34, 9, 12. dmk2 here is the
    ''' highest of the three sets, starting at 15 for rows 1 to 3 and falling to 4 in rows 38 to 40,
    ''' still in non-increasing order.
    ''' </summary>
    Public Sub r4635()

        kazz = 453

        aa(1) = 17
        aa(2) = 9
        aa(3) = 20
        aa(4) = 34
        aa(5) = 9
        aa(6) = 12


        ' All 40 dmk values in this set are distinct, so no two rows get the same text in sdmk.
        dmk(1) = 346
        dmk2(1) = 15
        hhai(1) = 5975

        dmk(2) = 456
        dmk2(2) = 15
        hhai(2) = 2677

        dmk(3) = 463
        dmk2(3) = 15
        hhai(3) = 3499

        dmk(4) = 465
        dmk2(4) = 13
        hhai(4) = 3026

        dmk(5) = 435
        dmk2(5) = 11
        hhai(5) = 4363

        dmk(6) = 432
        dmk2(6) = 11
        hhai(6) = 6540

        dmk(7) = 436
        dmk2(7) = 10
        hhai(7) = 1690

        dmk(8) = 364
        dmk2(8) = 10
        hhai(8) = 2626

        dmk(9) = 453
        dmk2(9) = 9
        hhai(9) = 6098

        dmk(10) = 431
        dmk2(10) = 9
        hhai(10) = 5872

        dmk(11) = 634
        dmk2(11) = 9
        hhai(11) = 3960

        dmk(12) = 413
        dmk2(12) = 8
        hhai(12) = 3421

        dmk(13) = 415
        dmk2(13) = 8
        hhai(13) = 4520

        dmk(14) = 461
        dmk2(14) = 8
        hhai(14) = 6206

        dmk(15) = 643
        dmk2(15) = 8
        hhai(15) = 6503

        dmk(16) = 143
        dmk2(16) = 7
        hhai(16) = 9300

        dmk(17) = 146
        dmk2(17) = 7
        hhai(17) = 5170

        dmk(18) = 342
        dmk2(18) = 7
        hhai(18) = 4464

        dmk(19) = 124
        dmk2(19) = 7
        hhai(19) = 4551

        dmk(20) = 564
        dmk2(20) = 7
        hhai(20) = 28837

        dmk(21) = 134
        dmk2(21) = 7
        hhai(21) = 9218

        dmk(22) = 136
        dmk2(22) = 7
        hhai(22) = 3328

        dmk(23) = 241
        dmk2(23) = 6
        hhai(23) = 14090

        dmk(24) = 345
        dmk2(24) = 6
        hhai(24) = 2713

        dmk(25) = 536
        dmk2(25) = 6
        hhai(25) = 10031

        dmk(26) = 426
        dmk2(26) = 6
        hhai(26) = 7141

        dmk(27) = 243
        dmk2(27) = 6
        hhai(27) = 12921

        dmk(28) = 641
        dmk2(28) = 6
        hhai(28) = 5488

        dmk(29) = 341
        dmk2(29) = 6
        hhai(29) = 10385

        dmk(30) = 462
        dmk2(30) = 5
        hhai(30) = 3516

        dmk(31) = 162
        dmk2(31) = 5
        hhai(31) = 5648

        dmk(32) = 314
        dmk2(32) = 5
        hhai(32) = 10534

        dmk(33) = 351
        dmk2(33) = 5
        hhai(33) = 4948

        dmk(34) = 451
        dmk2(34) = 5
        hhai(34) = 10758

        dmk(35) = 416
        dmk2(35) = 5
        hhai(35) = 10570

        dmk(36) = 352
        dmk2(36) = 5
        hhai(36) = 15994

        dmk(37) = 354
        dmk2(37) = 5
        hhai(37) = 3736

        dmk(38) = 324
        dmk2(38) = 4
        hhai(38) = 11530

        dmk(39) = 234
        dmk2(39) = 4
        hhai(39) = 6790

        dmk(40) = 356
        dmk2(40) = 4
        hhai(40) = 13537


        ' Final step of r4635, the same 1-to-40 conversion; for example dmk(20) = 564 yields
        ' sdmk(20) = "564".
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next

    End Sub


End Class
