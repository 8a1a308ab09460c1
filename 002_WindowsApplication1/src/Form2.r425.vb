' Loads one of three fixed lookup tables into form-level fields that the subs share. Each sub sets
' kazz, six entries of aa, and entries 1 to 40 of the parallel arrays dmk, dmk2 and hhai, then
' rebuilds sdmk as the text form of dmk. All three write the same slots and clear nothing first,
' so the table left in place is whichever sub ran last, and calling them in turn replaces the data
' rather than merging it. Code that reads these fields must run after the chosen sub.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form
#Region " Masuk 408 "
    ''' <summary>
    ''' Fills the first table. The arrays are indexed from 1, so they must be sized to at least
    ''' index 40 (aa to index 6), or an IndexOutOfRangeException stops the load partway and leaves
    ''' earlier entries overwritten. Index 0 is never touched here.
    ''' </summary>
    Sub r4251()
        ' kazz is a single value that describes the whole table, so it is replaced on every load
        ' along with the arrays.
        kazz = 347
        ' Only slots 1 to 6 of aa are set, so any higher slot keeps whatever an earlier load or
        ' other code put there.
        aa(1) = 28 : aa(2) = 27 : aa(3) = 7 : aa(4) = 27 : aa(5) = 9 : aa(6) = 2
        ' Row k is spread across dmk(k), dmk2(k) and hhai(k), so the three arrays must stay
        ' aligned by index. Down the rows dmk2 never increases, from 14 in row 1 to 3 in row 40;
        ' keep that order when editing.
        dmk(1) = 145 : dmk2(1) = 14 : hhai(1) = 2304
        dmk(2) = 142 : dmk2(2) = 13 : hhai(2) = 2063
        dmk(3) = 214 : dmk2(3) = 13 : hhai(3) = 3283
        dmk(4) = 241 : dmk2(4) = 13 : hhai(4) = 2944
        dmk(5) = 124 : dmk2(5) = 12 : hhai(5) = 2575
        dmk(6) = 152 : dmk2(6) = 10 : hhai(6) = 4234
        dmk(7) = 425 : dmk2(7) = 9 : hhai(7) = 2124
        dmk(8) = 125 : dmk2(8) = 8 : hhai(8) = 3556
        dmk(9) = 243 : dmk2(9) = 8 : hhai(9) = 3907
        dmk(10) = 245 : dmk2(10) = 8 : hhai(10) = 1471
        dmk(11) = 415 : dmk2(11) = 8 : hhai(11) = 2191
        dmk(12) = 123 : dmk2(12) = 8 : hhai(12) = 3216
        dmk(13) = 452 : dmk2(13) = 8 : hhai(13) = 1368
        dmk(14) = 421 : dmk2(14) = 7 : hhai(14) = 1767
        dmk(15) = 423 : dmk2(15) = 7 : hhai(15) = 9901
        dmk(16) = 254 : dmk2(16) = 7 : hhai(16) = 4155
        dmk(17) = 451 : dmk2(17) = 7 : hhai(17) = 3091
        dmk(18) = 234 : dmk2(18) = 7 : hhai(18) = 8528
        dmk(19) = 143 : dmk2(19) = 6 : hhai(19) = 4623
        dmk(20) = 432 : dmk2(20) = 6 : hhai(20) = 8168
        dmk(21) = 246 : dmk2(21) = 6 : hhai(21) = 5468
        dmk(22) = 154 : dmk2(22) = 6 : hhai(22) = 6861
        dmk(23) = 456 : dmk2(23) = 6 : hhai(23) = 7248
        dmk(24) = 413 : dmk2(24) = 5 : hhai(24) = 4534
        dmk(25) = 426 : dmk2(25) = 5 : hhai(25) = 10894
        dmk(26) = 215 : dmk2(26) = 5 : hhai(26) = 3044
        dmk(27) = 251 : dmk2(27) = 4 : hhai(27) = 6412
        dmk(28) = 416 : dmk2(28) = 4 : hhai(28) = 4470
        dmk(29) = 435 : dmk2(29) = 4 : hhai(29) = 5615
        dmk(30) = 126 : dmk2(30) = 4 : hhai(30) = 4725
        dmk(31) = 324 : dmk2(31) = 4 : hhai(31) = 8822
        dmk(32) = 453 : dmk2(32) = 4 : hhai(32) = 4125
        dmk(33) = 134 : dmk2(33) = 4 : hhai(33) = 3232
        dmk(34) = 526 : dmk2(34) = 4 : hhai(34) = 24015
        dmk(35) = 542 : dmk2(35) = 4 : hhai(35) = 7010
        dmk(36) = 315 : dmk2(36) = 3 : hhai(36) = 47080
        dmk(37) = 431 : dmk2(37) = 3 : hhai(37) = 7130
        dmk(38) = 164 : dmk2(38) = 3 : hhai(38) = 17916
        dmk(39) = 412 : dmk2(39) = 3 : hhai(39) = 1773
        dmk(40) = 216 : dmk2(40) = 3 : hhai(40) = 35346
        ' Refreshes the text copy only after all 40 dmk values are set, so sdmk always matches the
        ' table just loaded, not a mix of two tables.
        For i = 1 To 40
            ' An Integer converts to its plain digits with no separators, so dmk(7) = 425 gives
            ' sdmk(7) = "425".
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
#End Region
#Region " Masuk 412 "
    ''' <summary>
    ''' Fills the second table through the same slots. Row order again follows dmk2, which falls
    ''' from 13 in row 1 to 2 in rows 30 to 40.
    ''' </summary>
    Sub r4253()
        ' Overwrites the kazz value left by any earlier table load.
        kazz = 217
        aa(1) = 17 : aa(2) = 35 : aa(3) = 9 : aa(4) = 29 : aa(5) = 7 : aa(6) = 3
        ' The same dmk codes can appear in another table but at a different row, so code must look
        ' a value up by the matching dmk entry, not assume a fixed row.
        dmk(1) = 245 : dmk2(1) = 13 : hhai(1) = 1859
        dmk(2) = 234 : dmk2(2) = 10 : hhai(2) = 2572
        dmk(3) = 241 : dmk2(3) = 8 : hhai(3) = 2520
        dmk(4) = 243 : dmk2(4) = 8 : hhai(4) = 2178
        dmk(5) = 214 : dmk2(5) = 8 : hhai(5) = 2945
        dmk(6) = 421 : dmk2(6) = 8 : hhai(6) = 4791
        dmk(7) = 412 : dmk2(7) = 6 : hhai(7) = 3433
        dmk(8) = 423 : dmk2(8) = 6 : hhai(8) = 3618
        dmk(9) = 425 : dmk2(9) = 6 : hhai(9) = 1670
        dmk(10) = 254 : dmk2(10) = 5 : hhai(10) = 2400
        dmk(11) = 132 : dmk2(11) = 5 : hhai(11) = 10998
        dmk(12) = 142 : dmk2(12) = 5 : hhai(12) = 3074
        dmk(13) = 213 : dmk2(13) = 5 : hhai(13) = 5396
        dmk(14) = 125 : dmk2(14) = 5 : hhai(14) = 6338
        dmk(15) = 435 : dmk2(15) = 5 : hhai(15) = 5636
        dmk(16) = 452 : dmk2(16) = 5 : hhai(16) = 2158
        dmk(17) = 426 : dmk2(17) = 4 : hhai(17) = 4602
        dmk(18) = 253 : dmk2(18) = 4 : hhai(18) = 9900
        dmk(19) = 231 : dmk2(19) = 4 : hhai(19) = 7005
        dmk(20) = 453 : dmk2(20) = 4 : hhai(20) = 4427
        dmk(21) = 235 : dmk2(21) = 3 : hhai(21) = 3146
        dmk(22) = 124 : dmk2(22) = 3 : hhai(22) = 3260
        dmk(23) = 354 : dmk2(23) = 3 : hhai(23) = 10566
        dmk(24) = 143 : dmk2(24) = 3 : hhai(24) = 3206
        dmk(25) = 451 : dmk2(25) = 3 : hhai(25) = 2776
        dmk(26) = 415 : dmk2(26) = 3 : hhai(26) = 4650
        dmk(27) = 134 : dmk2(27) = 3 : hhai(27) = 2123
        dmk(28) = 456 : dmk2(28) = 3 : hhai(28) = 5746
        dmk(29) = 463 : dmk2(29) = 3 : hhai(29) = 14113
        dmk(30) = 324 : dmk2(30) = 2 : hhai(30) = 3820
        dmk(31) = 325 : dmk2(31) = 2 : hhai(31) = 5440
        dmk(32) = 345 : dmk2(32) = 2 : hhai(32) = 6450
        dmk(33) = 346 : dmk2(33) = 2 : hhai(33) = 17965
        dmk(34) = 352 : dmk2(34) = 2 : hhai(34) = 26145
        dmk(35) = 145 : dmk2(35) = 2 : hhai(35) = 3440
        dmk(36) = 246 : dmk2(36) = 2 : hhai(36) = 3325
        dmk(37) = 146 : dmk2(37) = 2 : hhai(37) = 32670
        dmk(38) = 461 : dmk2(38) = 2 : hhai(38) = 28430
        dmk(39) = 462 : dmk2(39) = 2 : hhai(39) = 4350
        dmk(40) = 123 : dmk2(40) = 2 : hhai(40) = 2860
        ' Rebuilt here as well, because sdmk would otherwise still hold the text of the previous
        ' table.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
#End Region
#Region " Masuk 414 "
    ''' <summary>
    ''' Fills the third table in the same layout. Its dmk2 values are small (4 in row 1, 1 from row
    ''' 15 on), so many rows share the lowest value.
    ''' </summary>
    Sub r4256()
        ' Set first, like the other loads, before any array slot changes.
        kazz = 80
        aa(1) = 26 : aa(2) = 28 : aa(3) = 11 : aa(4) = 22 : aa(5) = 10 : aa(6) = 2
        ' hhai here runs from 800 (row 21) to 113700 (row 34).
        dmk(1) = 415 : dmk2(1) = 4 : hhai(1) = 4787
        dmk(2) = 136 : dmk2(2) = 3 : hhai(2) = 7776
        dmk(3) = 142 : dmk2(3) = 3 : hhai(3) = 3620
        dmk(4) = 214 : dmk2(4) = 3 : hhai(4) = 2393
        dmk(5) = 245 : dmk2(5) = 3 : hhai(5) = 1110
        dmk(6) = 254 : dmk2(6) = 3 : hhai(6) = 2746
        dmk(7) = 126 : dmk2(7) = 3 : hhai(7) = 2863
        dmk(8) = 425 : dmk2(8) = 3 : hhai(8) = 1263
        dmk(9) = 456 : dmk2(9) = 3 : hhai(9) = 2970
        dmk(10) = 251 : dmk2(10) = 2 : hhai(10) = 10990
        dmk(11) = 146 : dmk2(11) = 2 : hhai(11) = 2710
        dmk(12) = 264 : dmk2(12) = 2 : hhai(12) = 5895
        dmk(13) = 461 : dmk2(13) = 2 : hhai(13) = 5000
        dmk(14) = 546 : dmk2(14) = 2 : hhai(14) = 12515
        dmk(15) = 213 : dmk2(15) = 1 : hhai(15) = 5950
        dmk(16) = 125 : dmk2(16) = 1 : hhai(16) = 16060
        dmk(17) = 215 : dmk2(17) = 1 : hhai(17) = 3190
        dmk(18) = 216 : dmk2(18) = 1 : hhai(18) = 7540
        dmk(19) = 234 : dmk2(19) = 1 : hhai(19) = 2010
        dmk(20) = 235 : dmk2(20) = 1 : hhai(20) = 1730
        dmk(21) = 124 : dmk2(21) = 1 : hhai(21) = 800
        dmk(22) = 246 : dmk2(22) = 1 : hhai(22) = 2110
        dmk(23) = 143 : dmk2(23) = 1 : hhai(23) = 10720
        dmk(24) = 253 : dmk2(24) = 1 : hhai(24) = 7230
        dmk(25) = 145 : dmk2(25) = 1 : hhai(25) = 3650
        dmk(26) = 263 : dmk2(26) = 1 : hhai(26) = 5840
        dmk(27) = 135 : dmk2(27) = 1 : hhai(27) = 11740
        dmk(28) = 265 : dmk2(28) = 1 : hhai(28) = 3580
        dmk(29) = 312 : dmk2(29) = 1 : hhai(29) = 2520
        dmk(30) = 315 : dmk2(30) = 1 : hhai(30) = 19240
        dmk(31) = 324 : dmk2(31) = 1 : hhai(31) = 9410
        dmk(32) = 341 : dmk2(32) = 1 : hhai(32) = 3770
        dmk(33) = 345 : dmk2(33) = 1 : hhai(33) = 24390
        ' 113700 is beyond the Short range of 32767, so hhai needs an element type at least as
        ' wide as Integer to hold this row.
        dmk(34) = 361 : dmk2(34) = 1 : hhai(34) = 113700
        dmk(35) = 362 : dmk2(35) = 1 : hhai(35) = 7810
        dmk(36) = 365 : dmk2(36) = 1 : hhai(36) = 20250
        dmk(37) = 412 : dmk2(37) = 1 : hhai(37) = 4570
        dmk(38) = 152 : dmk2(38) = 1 : hhai(38) = 3720
        dmk(39) = 416 : dmk2(39) = 1 : hhai(39) = 4970
        dmk(40) = 421 : dmk2(40) = 1 : hhai(40) = 2640
        ' Same final step as the other two loads, keeping sdmk in line with the dmk values just
        ' written.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
#End Region
End Class
