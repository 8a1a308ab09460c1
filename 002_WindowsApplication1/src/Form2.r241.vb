' Loads one of three fixed tables into arrays the form shares, with one method per table. Each
' method sets the scalar kazz and positions 1 to 6 of aa. It then fills forty rows across the
' parallel arrays dmk, dmk2 and hhai, where index i in each array belongs to the same row. Finally
' it copies dmk into sdmk. Nothing is read or computed from earlier state, so each call replaces
' what the previous call loaded and the last call wins.
Imports System.Net.Sockets
Imports System.Math
Partial Public Class Form2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Loads the first table. Row arrays are written at indices 1 to 40 and aa at 1 to 6. Element 0
    ''' of each array is never touched here, so it keeps whatever value it held before the call.
    ''' </summary>
    Public Sub r2413()
        kazz = 355
        aa(1) = 35 : aa(2) = 33 : aa(3) = 9 : aa(4) = 16 : aa(5) = 3 : aa(6) = 4
        ' Each line fills one row at a single index across the three arrays. & is the string
        ' concatenation operator, so the right-hand side of every dmk and dmk2 assignment is a
        ' String, while hhai gets a plain Integer literal. Rows are listed in non-increasing dmk2
        ' order, from 31 down to 2, and the other two tables keep the same ordering.
        dmk(1) = 214 & "" : dmk2(1) = 31 & "" : hhai(1) = 1348
        dmk(2) = 124 & "" : dmk2(2) = 29 & "" : hhai(2) = 1320
        dmk(3) = 123 & "" : dmk2(3) = 20 & "" : hhai(3) = 1713
        dmk(4) = 241 & "" : dmk2(4) = 17 & "" : hhai(4) = 3246
        dmk(5) = 142 & "" : dmk2(5) = 14 & "" : hhai(5) = 2089
        dmk(6) = 213 & "" : dmk2(6) = 12 & "" : hhai(6) = 2841
        dmk(7) = 125 & "" : dmk2(7) = 11 & "" : hhai(7) = 4345
        dmk(8) = 231 & "" : dmk2(8) = 10 & "" : hhai(8) = 3940
        dmk(9) = 132 & "" : dmk2(9) = 10 & "" : hhai(9) = 3144
        dmk(10) = 126 & "" : dmk2(10) = 8 & "" : hhai(10) = 4163
        dmk(11) = 216 & "" : dmk2(11) = 8 & "" : hhai(11) = 5331
        dmk(12) = 421 & "" : dmk2(12) = 8 & "" : hhai(12) = 1915
        dmk(13) = 146 & "" : dmk2(13) = 7 & "" : hhai(13) = 3740
        dmk(14) = 215 & "" : dmk2(14) = 7 & "" : hhai(14) = 6618
        dmk(15) = 143 & "" : dmk2(15) = 7 & "" : hhai(15) = 4870
        dmk(16) = 134 & "" : dmk2(16) = 6 & "" : hhai(16) = 2333
        dmk(17) = 245 & "" : dmk2(17) = 6 & "" : hhai(17) = 2850
        dmk(18) = 342 & "" : dmk2(18) = 6 & "" : hhai(18) = 16608
        dmk(19) = 234 & "" : dmk2(19) = 6 & "" : hhai(19) = 2003
        dmk(20) = 312 & "" : dmk2(20) = 5 & "" : hhai(20) = 6394
        dmk(21) = 314 & "" : dmk2(21) = 5 & "" : hhai(21) = 3302
        dmk(22) = 431 & "" : dmk2(22) = 5 & "" : hhai(22) = 8098
        dmk(23) = 243 & "" : dmk2(23) = 4 & "" : hhai(23) = 3197
        dmk(24) = 423 & "" : dmk2(24) = 4 & "" : hhai(24) = 3007
        dmk(25) = 413 & "" : dmk2(25) = 4 & "" : hhai(25) = 7065
        dmk(26) = 432 & "" : dmk2(26) = 4 & "" : hhai(26) = 9547
        dmk(27) = 435 & "" : dmk2(27) = 4 & "" : hhai(27) = 25725
        dmk(28) = 436 & "" : dmk2(28) = 4 & "" : hhai(28) = 16410
        dmk(29) = 451 & "" : dmk2(29) = 4 & "" : hhai(29) = 6047
        dmk(30) = 152 & "" : dmk2(30) = 3 & "" : hhai(30) = 9073
        dmk(31) = 416 & "" : dmk2(31) = 3 & "" : hhai(31) = 5236
        dmk(32) = 251 & "" : dmk2(32) = 3 & "" : hhai(32) = 6803
        dmk(33) = 264 & "" : dmk2(33) = 3 & "" : hhai(33) = 17086
        dmk(34) = 426 & "" : dmk2(34) = 3 & "" : hhai(34) = 9096
        dmk(35) = 315 & "" : dmk2(35) = 2 & "" : hhai(35) = 7090
        dmk(36) = 425 & "" : dmk2(36) = 2 & "" : hhai(36) = 4365
        dmk(37) = 254 & "" : dmk2(37) = 2 & "" : hhai(37) = 11235
        dmk(38) = 361 & "" : dmk2(38) = 2 & "" : hhai(38) = 42765
        dmk(39) = 412 & "" : dmk2(39) = 2 & "" : hhai(39) = 3330
        dmk(40) = 154 & "" : dmk2(40) = 2 & "" : hhai(40) = 8040
        ' This runs only after all forty rows are set, so sdmk mirrors the dmk values of the table
        ' just loaded; in this table sdmk(1) ends as "214". The bound 40 matches the last row
        ' written, so adding a row means raising this bound as well.
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads the second table in the same layout. It writes every position the first table writes,
    ''' so calling it after r2413 leaves none of r2413's values behind.
    ''' </summary>
    Public Sub r2415()
        kazz = 325
        aa(1) = 35 : aa(2) = 30 : aa(3) = 7 : aa(4) = 18 : aa(5) = 7 : aa(6) = 2
        ' Row order differs from r2413: here 124 comes first with dmk2 26, and 214 is second with
        ' 24. The same dmk value can therefore sit at different indices in different tables, so no
        ' index stands for a fixed dmk value.
        dmk(1) = 124 & "" : dmk2(1) = 26 & "" : hhai(1) = 1078
        dmk(2) = 214 & "" : dmk2(2) = 24 & "" : hhai(2) = 1713
        dmk(3) = 123 & "" : dmk2(3) = 15 & "" : hhai(3) = 2519
        dmk(4) = 125 & "" : dmk2(4) = 15 & "" : hhai(4) = 2140
        dmk(5) = 241 & "" : dmk2(5) = 14 & "" : hhai(5) = 1988
        dmk(6) = 142 & "" : dmk2(6) = 9 & "" : hhai(6) = 1924
        dmk(7) = 145 & "" : dmk2(7) = 9 & "" : hhai(7) = 3245
        dmk(8) = 412 & "" : dmk2(8) = 9 & "" : hhai(8) = 2364
        dmk(9) = 421 & "" : dmk2(9) = 9 & "" : hhai(9) = 3520
        dmk(10) = 425 & "" : dmk2(10) = 9 & "" : hhai(10) = 3652
        dmk(11) = 254 & "" : dmk2(11) = 8 & "" : hhai(11) = 4096
        dmk(12) = 132 & "" : dmk2(12) = 7 & "" : hhai(12) = 3574
        dmk(13) = 215 & "" : dmk2(13) = 6 & "" : hhai(13) = 2966
        dmk(14) = 216 & "" : dmk2(14) = 6 & "" : hhai(14) = 5448
        dmk(15) = 146 & "" : dmk2(15) = 6 & "" : hhai(15) = 4698
        dmk(16) = 243 & "" : dmk2(16) = 6 & "" : hhai(16) = 3181
        dmk(17) = 245 & "" : dmk2(17) = 5 & "" : hhai(17) = 3694
        dmk(18) = 251 & "" : dmk2(18) = 5 & "" : hhai(18) = 6552
        dmk(19) = 213 & "" : dmk2(19) = 5 & "" : hhai(19) = 1918
        ' A dmk value may appear in one table and not in another. 456 is present here and in r2416
        ' but absent from r2413, so the set of rows changes as well as their order.
        dmk(20) = 456 & "" : dmk2(20) = 5 & "" : hhai(20) = 11408
        dmk(21) = 152 & "" : dmk2(21) = 4 & "" : hhai(21) = 5902
        dmk(22) = 264 & "" : dmk2(22) = 4 & "" : hhai(22) = 11357
        dmk(23) = 165 & "" : dmk2(23) = 4 & "" : hhai(23) = 14930
        dmk(24) = 461 & "" : dmk2(24) = 4 & "" : hhai(24) = 22615
        dmk(25) = 416 & "" : dmk2(25) = 3 & "" : hhai(25) = 9966
        dmk(26) = 126 & "" : dmk2(26) = 3 & "" : hhai(26) = 2020
        dmk(27) = 423 & "" : dmk2(27) = 3 & "" : hhai(27) = 10970
        dmk(28) = 256 & "" : dmk2(28) = 3 & "" : hhai(28) = 14030
        dmk(29) = 234 & "" : dmk2(29) = 3 & "" : hhai(29) = 7273
        dmk(30) = 156 & "" : dmk2(30) = 3 & "" : hhai(30) = 5223
        dmk(31) = 513 & "" : dmk2(31) = 3 & "" : hhai(31) = 19216
        dmk(32) = 265 & "" : dmk2(32) = 2 & "" : hhai(32) = 26960
        dmk(33) = 312 & "" : dmk2(33) = 2 & "" : hhai(33) = 13540
        dmk(34) = 315 & "" : dmk2(34) = 2 & "" : hhai(34) = 10465
        dmk(35) = 345 & "" : dmk2(35) = 2 & "" : hhai(35) = 14860
        dmk(36) = 346 & "" : dmk2(36) = 2 & "" : hhai(36) = 42260
        dmk(37) = 364 & "" : dmk2(37) = 2 & "" : hhai(37) = 98380
        dmk(38) = 135 & "" : dmk2(38) = 2 & "" : hhai(38) = 21575
        dmk(39) = 413 & "" : dmk2(39) = 2 & "" : hhai(39) = 2145
        dmk(40) = 143 & "" : dmk2(40) = 2 & "" : hhai(40) = 4035
        ' Same copy of rows 1 to 40, placed last so that it picks up this table's dmk values;
        ' sdmk(1) becomes "124" here.
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Third table, with the same shape and the same full overwrite. Its dmk2 column starts lower,
    ''' at 16, and ends with four rows of 2.
    ''' </summary>
    Public Sub r2416()
        kazz = 262
        aa(1) = 38 : aa(2) = 26 : aa(3) = 7 : aa(4) = 21 : aa(5) = 3 : aa(6) = 4
        ' As in the other tables, dmk2 never rises further down the list. Here it goes 16, 15, 14,
        ' 11, 10, 9, then 8 twice, and ties keep the order in which they are written.
        dmk(1) = 124 & "" : dmk2(1) = 16 & "" : hhai(1) = 1071
        dmk(2) = 214 & "" : dmk2(2) = 15 & "" : hhai(2) = 2051
        dmk(3) = 142 & "" : dmk2(3) = 14 & "" : hhai(3) = 2565
        dmk(4) = 241 & "" : dmk2(4) = 11 & "" : hhai(4) = 1858
        dmk(5) = 132 & "" : dmk2(5) = 10 & "" : hhai(5) = 4948
        dmk(6) = 123 & "" : dmk2(6) = 9 & "" : hhai(6) = 1862
        dmk(7) = 126 & "" : dmk2(7) = 8 & "" : hhai(7) = 2237
        dmk(8) = 412 & "" : dmk2(8) = 8 & "" : hhai(8) = 3481
        dmk(9) = 246 & "" : dmk2(9) = 6 & "" : hhai(9) = 3091
        dmk(10) = 243 & "" : dmk2(10) = 6 & "" : hhai(10) = 2951
        dmk(11) = 421 & "" : dmk2(11) = 6 & "" : hhai(11) = 2246
        dmk(12) = 426 & "" : dmk2(12) = 6 & "" : hhai(12) = 3995
        dmk(13) = 461 & "" : dmk2(13) = 6 & "" : hhai(13) = 11650
        dmk(14) = 423 & "" : dmk2(14) = 5 & "" : hhai(14) = 3728
        dmk(15) = 215 & "" : dmk2(15) = 5 & "" : hhai(15) = 3904
        dmk(16) = 162 & "" : dmk2(16) = 5 & "" : hhai(16) = 11642
        dmk(17) = 612 & "" : dmk2(17) = 5 & "" : hhai(17) = 15904
        dmk(18) = 154 & "" : dmk2(18) = 4 & "" : hhai(18) = 4772
        dmk(19) = 245 & "" : dmk2(19) = 4 & "" : hhai(19) = 2830
        dmk(20) = 143 & "" : dmk2(20) = 4 & "" : hhai(20) = 6655
        dmk(21) = 164 & "" : dmk2(21) = 4 & "" : hhai(21) = 9815
        dmk(22) = 415 & "" : dmk2(22) = 4 & "" : hhai(22) = 2770
        dmk(23) = 213 & "" : dmk2(23) = 4 & "" : hhai(23) = 4077
        dmk(24) = 145 & "" : dmk2(24) = 4 & "" : hhai(24) = 6750
        dmk(25) = 146 & "" : dmk2(25) = 4 & "" : hhai(25) = 1995
        dmk(26) = 216 & "" : dmk2(26) = 4 & "" : hhai(26) = 3812
        dmk(27) = 153 & "" : dmk2(27) = 4 & "" : hhai(27) = 11675
        dmk(28) = 134 & "" : dmk2(28) = 3 & "" : hhai(28) = 1946
        dmk(29) = 413 & "" : dmk2(29) = 3 & "" : hhai(29) = 5413
        dmk(30) = 135 & "" : dmk2(30) = 3 & "" : hhai(30) = 3456
        dmk(31) = 416 & "" : dmk2(31) = 3 & "" : hhai(31) = 6110
        dmk(32) = 136 & "" : dmk2(32) = 3 & "" : hhai(32) = 4893
        dmk(33) = 234 & "" : dmk2(33) = 3 & "" : hhai(33) = 10056
        dmk(34) = 265 & "" : dmk2(34) = 3 & "" : hhai(34) = 14213
        dmk(35) = 324 & "" : dmk2(35) = 3 & "" : hhai(35) = 25756
        dmk(36) = 346 & "" : dmk2(36) = 3 & "" : hhai(36) = 23433
        dmk(37) = 163 & "" : dmk2(37) = 2 & "" : hhai(37) = 13560
        dmk(38) = 431 & "" : dmk2(38) = 2 & "" : hhai(38) = 9955
        dmk(39) = 452 & "" : dmk2(39) = 2 & "" : hhai(39) = 4210
        dmk(40) = 456 & "" : dmk2(40) = 2 & "" : hhai(40) = 32135
        ' The final copy leaves sdmk matching this table, for example sdmk(17) is "612" and
        ' sdmk(40) is "456" after this call.
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
End Class
