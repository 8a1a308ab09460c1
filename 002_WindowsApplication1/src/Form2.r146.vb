' Loads one of three fixed data sets into the form's shared fields: kazz, the six aa entries, and
' three parallel arrays dmk, dmk2 and hhai filled at indexes 1 to 40. r1462, r1463 and r1465 each
' overwrite that same state completely, so whichever was called last decides what the rest of the
' form reads. Each routine ends by refreshing sdmk with decimal text copies of dmk, so sdmk stays
' in step with dmk. Only slots 1 to 40 (and aa 1 to 6) are written; slot 0 keeps whatever it held
' before.
Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.IO.Ports
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

#Region "nối lên 14"
    ''' <summary>
    ''' Fills the first table; every slot from 1 to 40 is assigned, so earlier contents never leak
    ''' through. Within this table the forty dmk values are all different. dmk2 never increases from
    ''' one index to the next, falling from 20 to 2.
    ''' </summary>
    Public Sub r1462()
        ' kazz is replaced by each loader, here 279, against 254 and 126 in the other two.
        kazz = 279
        ' The six aa values here add up to 101 (57+9+6+18+3+8).
        aa(1) = 57
        aa(2) = 9
        aa(3) = 6
        aa(4) = 18
        aa(5) = 3
        aa(6) = 8
        ' Index i ties dmk(i), dmk2(i) and hhai(i) together as one row, so a row must be edited as
        ' a unit and its index kept the same in all three arrays.
        dmk(1) = 124
        dmk2(1) = 20
        hhai(1) = 1500
        dmk(2) = 146
        dmk2(2) = 18
        hhai(2) = 1218

        dmk(3) = 142
        dmk2(3) = 15
        hhai(3) = 1225

        dmk(4) = 164
        dmk2(4) = 14
        hhai(4) = 3353

        dmk(5) = 126
        dmk2(5) = 13
        hhai(5) = 1703

        dmk(6) = 143
        dmk2(6) = 12
        hhai(6) = 1902

        dmk(7) = 145
        dmk2(7) = 10
        hhai(7) = 2152

        ' Rows with equal dmk2 (here 10 at indexes 7 and 8) carry no extra ordering rule; hhai is
        ' free to rise or fall between them.
        dmk(8) = 416
        dmk2(8) = 10
        hhai(8) = 2350

        dmk(9) = 132
        dmk2(9) = 8
        hhai(9) = 3993

        dmk(10) = 412
        dmk2(10) = 8
        hhai(10) = 3536

        dmk(11) = 154
        dmk2(11) = 8
        hhai(11) = 3775

        dmk(12) = 125
        dmk2(12) = 7
        hhai(12) = 2077

        dmk(13) = 461
        dmk2(13) = 7
        hhai(13) = 6297

        dmk(14) = 123
        dmk2(14) = 6
        hhai(14) = 1701

        dmk(15) = 162
        dmk2(15) = 6
        hhai(15) = 2865

        dmk(16) = 136
        dmk2(16) = 5
        hhai(16) = 3062

        dmk(17) = 134
        dmk2(17) = 5
        hhai(17) = 4306

        dmk(18) = 215
        dmk2(18) = 5
        hhai(18) = 7504

        dmk(19) = 614
        dmk2(19) = 5
        hhai(19) = 11208

        dmk(20) = 163
        dmk2(20) = 4
        hhai(20) = 4545

        dmk(21) = 214
        dmk2(21) = 4
        hhai(21) = 4887

        dmk(22) = 413
        dmk2(22) = 4
        hhai(22) = 10625

        dmk(23) = 341
        dmk2(23) = 3
        hhai(23) = 16180

        dmk(24) = 135
        dmk2(24) = 3
        hhai(24) = 2263

        dmk(25) = 462
        dmk2(25) = 3
        hhai(25) = 22983

        dmk(26) = 512
        dmk2(26) = 3
        hhai(26) = 19493

        dmk(27) = 613
        dmk2(27) = 3
        hhai(27) = 5243

        dmk(28) = 216
        dmk2(28) = 3
        hhai(28) = 11320

        dmk(29) = 362
        dmk2(29) = 2
        hhai(29) = 14790

        dmk(30) = 153
        dmk2(30) = 2
        hhai(30) = 19065

        dmk(31) = 241
        dmk2(31) = 2
        hhai(31) = 5235

        dmk(32) = 264
        dmk2(32) = 2
        hhai(32) = 26740

        dmk(33) = 421
        dmk2(33) = 2
        hhai(33) = 10920

        dmk(34) = 431
        dmk2(34) = 2
        hhai(34) = 6895

        dmk(35) = 456
        dmk2(35) = 2
        hhai(35) = 87540

        dmk(36) = 312
        dmk2(36) = 2
        hhai(36) = 8130

        dmk(37) = 314
        dmk2(37) = 2
        hhai(37) = 9865

        dmk(38) = 465
        dmk2(38) = 2
        hhai(38) = 6210

        dmk(39) = 326
        dmk2(39) = 2
        hhai(39) = 33485

        dmk(40) = 516
        dmk2(40) = 2
        hhai(40) = 14390


        ' This must run after every dmk assignment above it, because sdmk is only a snapshot; for
        ' example dmk(1) = 124 becomes sdmk(1) = "124".
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
#End Region
#Region "nối lên 15"
    ''' <summary>
    ''' Second table, with the same shape and the same overwrite behaviour as r1462. The same dmk
    ''' value can sit at a different index here; 146 is at index 2 in both, but 124 moves from index
    ''' 1 to index 10. Code that keeps an index across a table switch can therefore end up on
    ''' another row.
    ''' </summary>
    Public Sub r1463()

        ' For this table the aa entries add up to 99 (62+7+8+15+3+4), not 101.
        kazz = 254
        aa(1) = 62
        aa(2) = 7
        aa(3) = 8
        aa(4) = 15
        aa(5) = 3
        aa(6) = 4
        ' Again forty distinct dmk values, with dmk2 non-increasing from 18 down to 2.
        dmk(1) = 143
        dmk2(1) = 18
        hhai(1) = 1317
        dmk(2) = 146
        dmk2(2) = 16
        hhai(2) = 1810
        dmk(3) = 136
        dmk2(3) = 15
        hhai(3) = 2269
        dmk(4) = 142
        dmk2(4) = 13
        hhai(4) = 1875
        dmk(5) = 123
        dmk2(5) = 12
        hhai(5) = 1919
        dmk(6) = 134
        dmk2(6) = 11
        hhai(6) = 1269

        dmk(7) = 126
        dmk2(7) = 10
        hhai(7) = 4478
        dmk(8) = 162
        dmk2(8) = 9
        hhai(8) = 4700
        dmk(9) = 145
        dmk2(9) = 8
        hhai(9) = 1745

        dmk(10) = 124
        dmk2(10) = 7
        hhai(10) = 1644

        dmk(11) = 165
        dmk2(11) = 7
        hhai(11) = 4575
        dmk(12) = 213
        dmk2(12) = 7
        hhai(12) = 7782
        dmk(13) = 163
        dmk2(13) = 6
        hhai(13) = 2741

        dmk(14) = 132
        dmk2(14) = 6
        hhai(14) = 2311
        dmk(15) = 125
        dmk2(15) = 6
        hhai(15) = 4701
        dmk(16) = 416
        dmk2(16) = 5
        hhai(16) = 3926
        dmk(17) = 314
        dmk2(17) = 4
        hhai(17) = 4552
        dmk(18) = 412
        dmk2(18) = 4
        hhai(18) = 3115
        dmk(19) = 413
        dmk2(19) = 4
        hhai(19) = 3095
        dmk(20) = 164
        dmk2(20) = 4
        hhai(20) = 2932
        dmk(21) = 341
        dmk2(21) = 3
        hhai(21) = 7940
        dmk(22) = 415
        dmk2(22) = 3
        hhai(22) = 6070
        dmk(23) = 135
        dmk2(23) = 3
        hhai(23) = 2476
        dmk(24) = 431
        dmk2(24) = 3
        hhai(24) = 13926
        dmk(25) = 463
        dmk2(25) = 3
        hhai(25) = 4306


        dmk(26) = 613
        dmk2(26) = 3
        hhai(26) = 5050
        dmk(27) = 316
        dmk2(27) = 2
        hhai(27) = 4630
        dmk(28) = 153
        dmk2(28) = 2
        hhai(28) = 7185
        dmk(29) = 346
        dmk2(29) = 2
        hhai(29) = 3925
        dmk(30) = 361
        dmk2(30) = 2
        hhai(30) = 14930
        dmk(31) = 154
        dmk2(31) = 2
        hhai(31) = 5550
        dmk(32) = 214
        dmk2(32) = 2
        hhai(32) = 6665
        dmk(33) = 215
        dmk2(33) = 2
        hhai(33) = 13470
        dmk(34) = 234
        dmk2(34) = 2
        hhai(34) = 28805
        dmk(35) = 243
        dmk2(35) = 2
        hhai(35) = 48890
        dmk(36) = 436
        dmk2(36) = 2
        hhai(36) = 12045
        dmk(37) = 453
        dmk2(37) = 2
        hhai(37) = 40300
        dmk(38) = 456
        dmk2(38) = 2
        hhai(38) = 14185
        dmk(39) = 461
        dmk2(39) = 2
        hhai(39) = 2555
        dmk(40) = 156
        dmk2(40) = 2
        hhai(40) = 4690
        ' This refresh of the text copies is needed here too, so that sdmk matches this table and
        ' not the one loaded before it.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
#End Region
#Region "nối lên 16"
    ''' <summary>
    ''' Third table: the lowest dmk2 value is 1, not 2, and the counts are much smaller overall
    ''' (starting at 7).
    ''' </summary>
    Public Sub r1465()

        ' kazz is 126 here; the aa entries again add up to 101 (55+5+7+20+8+6).
        kazz = 126
        aa(1) = 55
        aa(2) = 5
        aa(3) = 7
        aa(4) = 20
        aa(5) = 8
        aa(6) = 6
        dmk(1) = 125
        dmk2(1) = 7
        hhai(1) = 2101
        dmk(2) = 134
        dmk2(2) = 7
        hhai(2) = 2548
        dmk(3) = 146
        dmk2(3) = 7
        hhai(3) = 1427
        dmk(4) = 142
        dmk2(4) = 6
        hhai(4) = 1685
        dmk(5) = 124
        dmk2(5) = 6
        hhai(5) = 1260
        dmk(6) = 145
        dmk2(6) = 5
        hhai(6) = 1492
        dmk(7) = 126
        dmk2(7) = 5
        hhai(7) = 3744
        dmk(8) = 143
        dmk2(8) = 4
        hhai(8) = 1425
        dmk(9) = 416
        dmk2(9) = 4
        hhai(9) = 6370
        dmk(10) = 135
        dmk2(10) = 3
        hhai(10) = 7670


        dmk(11) = 153
        dmk2(11) = 3
        hhai(11) = 3930
        dmk(12) = 154
        dmk2(12) = 3
        hhai(12) = 2570
        dmk(13) = 164
        dmk2(13) = 3
        hhai(13) = 5006
        dmk(14) = 415
        dmk2(14) = 3
        hhai(14) = 1323
        dmk(15) = 123
        dmk2(15) = 3
        hhai(15) = 2753
        dmk(16) = 431
        dmk2(16) = 3
        hhai(16) = 26200
        dmk(17) = 463
        dmk2(17) = 3
        hhai(17) = 17893
        dmk(18) = 514
        dmk2(18) = 3
        hhai(18) = 18686
        dmk(19) = 361
        dmk2(19) = 2
        hhai(19) = 34560
        dmk(20) = 435
        dmk2(20) = 2
        hhai(20) = 11925
        dmk(21) = 436
        dmk2(21) = 2
        hhai(21) = 17525
        dmk(22) = 451
        dmk2(22) = 2
        hhai(22) = 8720
        dmk(23) = 152
        dmk2(23) = 2
        hhai(23) = 3110
        dmk(24) = 341
        dmk2(24) = 2
        hhai(24) = 18575
        dmk(25) = 542
        dmk2(25) = 2
        hhai(25) = 11435
        dmk(26) = 623
        dmk2(26) = 2
        hhai(26) = 50710
        dmk(27) = 316
        ' dmk2 drops to 1 from this row on, and stays there through index 40. Code that divides by
        ' dmk2 or subtracts one from it must accept this smallest value.
        dmk2(27) = 1
        hhai(27) = 14550
        dmk(28) = 156
        dmk2(28) = 1
        hhai(28) = 4090
        dmk(29) = 346
        dmk2(29) = 1
        hhai(29) = 3960
        dmk(30) = 356
        dmk2(30) = 1
        hhai(30) = 52010
        dmk(31) = 162
        dmk2(31) = 1
        hhai(31) = 4940
        dmk(32) = 364
        dmk2(32) = 1
        hhai(32) = 40110
        dmk(33) = 412
        dmk2(33) = 1
        hhai(33) = 8590
        dmk(34) = 413
        dmk2(34) = 1
        hhai(34) = 1740
        dmk(35) = 163
        dmk2(35) = 1
        hhai(35) = 2830
        dmk(36) = 136
        dmk2(36) = 1
        hhai(36) = 1920
        dmk(37) = 421
        dmk2(37) = 1
        hhai(37) = 4180
        dmk(38) = 132
        dmk2(38) = 1
        hhai(38) = 3180
        dmk(39) = 432
        dmk2(39) = 1
        hhai(39) = 4620
        dmk(40) = 214
        dmk2(40) = 1
        hhai(40) = 6000
        ' The same sdmk refresh closes this routine, so the three loaders leave dmk and sdmk
        ' consistent whichever one runs.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
#End Region
End Class
