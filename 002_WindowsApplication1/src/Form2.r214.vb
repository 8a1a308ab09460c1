Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one venue's table. Each routine writes kazz, aa(1 to 6) and entries 1 to 40 of every
    ''' table, so calling another routine fully replaces this data. Index 0 is never written.
    ''' </summary>
    Sub r2143()
        ' For example, the top order here occurred 22 times in 271 races, about 8.1 percent.
        kazz = 271
        ' Position 1 won 42 of 271 races here, about 15.5 percent.
        aa(1) = 42 : aa(2) = 32 : aa(3) = 8 : aa(4) = 12 : aa(5) = 3 : aa(6) = 2
        '------------------------------------------------------------------------------------------------------------------------
        dmk(1) = 123 : dmk2(1) = 22 : hhai(1) = 1327
        ' Each dmk code is three distinct digits from 1 to 6, giving first, second and third
        ' place. Rows are ranked by dmk2 from highest to lowest, and rows with equal counts follow
        ' no particular order.
        dmk(2) = 124 : dmk2(2) = 21 : hhai(2) = 934
        ' Codes 124 and 214 use the same three digits in a different order, so each row is one
        ' exact order, not a set of digits. Of the 120 orders that six digits allow, this table
        ' keeps 40.
        dmk(3) = 214 : dmk2(3) = 21 : hhai(3) = 1495
        dmk(4) = 213 : dmk2(4) = 14 : hhai(4) = 2113
        dmk(5) = 125 : dmk2(5) = 12 : hhai(5) = 2282
        dmk(6) = 132 : dmk2(6) = 11 : hhai(6) = 2058
        dmk(7) = 142 : dmk2(7) = 8 : hhai(7) = 1837
        dmk(8) = 143 : dmk2(8) = 8 : hhai(8) = 2237
        ' Rows 9 to 11 share a count of 7, yet their hhai values are 4690, 2850 and 2717. hhai
        ' follows no order of its own and is only meaningful next to the dmk at the same index.
        dmk(9) = 231 : dmk2(9) = 7 : hhai(9) = 4690
        dmk(10) = 241 : dmk2(10) = 7 : hhai(10) = 2850
        dmk(11) = 243 : dmk2(11) = 7 : hhai(11) = 2717
        dmk(12) = 134 : dmk2(12) = 6 : hhai(12) = 4631
        dmk(13) = 421 : dmk2(13) = 6 : hhai(13) = 4716
        dmk(14) = 324 : dmk2(14) = 5 : hhai(14) = 7550
        dmk(15) = 146 : dmk2(15) = 5 : hhai(15) = 2622
        dmk(16) = 413 : dmk2(16) = 4 : hhai(16) = 7447
        dmk(17) = 126 : dmk2(17) = 4 : hhai(17) = 3465
        dmk(18) = 426 : dmk2(18) = 4 : hhai(18) = 17550
        dmk(19) = 215 : dmk2(19) = 3 : hhai(19) = 1946
        dmk(20) = 254 : dmk2(20) = 3 : hhai(20) = 13783
        dmk(21) = 216 : dmk2(21) = 3 : hhai(21) = 4230
        dmk(22) = 152 : dmk2(22) = 3 : hhai(22) = 6120
        dmk(23) = 234 : dmk2(23) = 3 : hhai(23) = 9956
        ' The largest hhai in this table, 31393, sits at row 24 with a count of 3, while the top
        ' row's 1327 goes with a count of 22. A high hhai does not mean a high count.
        dmk(24) = 425 : dmk2(24) = 3 : hhai(24) = 31393
        dmk(25) = 154 : dmk2(25) = 3 : hhai(25) = 8360
        dmk(26) = 245 : dmk2(26) = 2 : hhai(26) = 6860
        dmk(27) = 246 : dmk2(27) = 2 : hhai(27) = 12275
        dmk(28) = 251 : dmk2(28) = 2 : hhai(28) = 6270
        dmk(29) = 253 : dmk2(29) = 2 : hhai(29) = 6060
        dmk(30) = 135 : dmk2(30) = 2 : hhai(30) = 2260
        dmk(31) = 261 : dmk2(31) = 2 : hhai(31) = 26005
        dmk(32) = 264 : dmk2(32) = 2 : hhai(32) = 10500
        dmk(33) = 312 : dmk2(33) = 2 : hhai(33) = 3850
        dmk(34) = 314 : dmk2(34) = 2 : hhai(34) = 7175
        dmk(35) = 163 : dmk2(35) = 2 : hhai(35) = 16935
        dmk(36) = 346 : dmk2(36) = 2 : hhai(36) = 19350
        dmk(37) = 354 : dmk2(37) = 2 : hhai(37) = 18170
        dmk(38) = 145 : dmk2(38) = 2 : hhai(38) = 2250
        dmk(39) = 415 : dmk2(39) = 2 : hhai(39) = 8190
        ' Adding dmk2 over rows 1 to 40 gives 223, which is below kazz of 271. The table therefore
        ' covers only part of the races, and the other 48 fall on orders that are not listed.
        dmk(40) = 416 : dmk2(40) = 2 : hhai(40) = 5390
        ' This loop runs only after all forty codes are set, so sdmk matches the table just
        ' loaded, index for index.
        For aW = 1 To 40 Step 1
            ' ToString on a three-digit code such as 214 gives the string "214". Each sdmk entry
            ' therefore has exactly three characters, one per place, so a caller can take any
            ' single digit by its position.
            sdmk(aW) = dmk(aW).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads a second table with the same layout as r2143. It writes every index from 1 to 40
    ''' again, so no row from a table loaded earlier survives.
    ''' </summary>
    Sub r2145()
        ' Here the top order occurred 11 times in 193 races, about 5.7 percent. The last row has a
        ' count of only 1.
        kazz = 193
        aa(1) = 41 : aa(2) = 26 : aa(3) = 9 : aa(4) = 11 : aa(5) = 8 : aa(6) = 4
        '------------------------------------------------------------------------------------------------------------------------
        dmk(1) = 214 : dmk2(1) = 11 : hhai(1) = 1526
        dmk(2) = 124 : dmk2(2) = 10 : hhai(2) = 1213
        dmk(3) = 142 : dmk2(3) = 9 : hhai(3) = 2012
        dmk(4) = 213 : dmk2(4) = 7 : hhai(4) = 2417
        dmk(5) = 123 : dmk2(5) = 7 : hhai(5) = 1370
        ' Rows 4 to 6 tie at 7, and code 123, which heads r2143 with 22, is fifth here. A lookup
        ' must search the table that is loaded rather than expect a code at a fixed row.
        dmk(6) = 216 : dmk2(6) = 7 : hhai(6) = 4298
        dmk(7) = 126 : dmk2(7) = 6 : hhai(7) = 2813
        dmk(8) = 125 : dmk2(8) = 6 : hhai(8) = 2168
        dmk(9) = 165 : dmk2(9) = 5 : hhai(9) = 16152
        dmk(10) = 152 : dmk2(10) = 5 : hhai(10) = 3944
        dmk(11) = 135 : dmk2(11) = 4 : hhai(11) = 1567
        ' hhai reaches 89205 at row 12, the largest value in any of the three tables, even though
        ' that row's count of 4 sits in the middle of the table.
        dmk(12) = 154 : dmk2(12) = 4 : hhai(12) = 89205
        dmk(13) = 215 : dmk2(13) = 4 : hhai(13) = 1735
        dmk(14) = 143 : dmk2(14) = 4 : hhai(14) = 3022
        dmk(15) = 241 : dmk2(15) = 4 : hhai(15) = 2920
        dmk(16) = 264 : dmk2(16) = 4 : hhai(16) = 13515
        dmk(17) = 412 : dmk2(17) = 4 : hhai(17) = 2992
        dmk(18) = 416 : dmk2(18) = 4 : hhai(18) = 5595
        dmk(19) = 423 : dmk2(19) = 4 : hhai(19) = 5102
        dmk(20) = 512 : dmk2(20) = 4 : hhai(20) = 9615
        dmk(21) = 132 : dmk2(21) = 3 : hhai(21) = 2500
        dmk(22) = 315 : dmk2(22) = 3 : hhai(22) = 8153
        dmk(23) = 162 : dmk2(23) = 3 : hhai(23) = 23670
        dmk(24) = 413 : dmk2(24) = 3 : hhai(24) = 4990
        dmk(25) = 145 : dmk2(25) = 3 : hhai(25) = 3456
        dmk(26) = 134 : dmk2(26) = 3 : hhai(26) = 2756
        dmk(27) = 243 : dmk2(27) = 3 : hhai(27) = 8160
        dmk(28) = 234 : dmk2(28) = 2 : hhai(28) = 6595
        dmk(29) = 342 : dmk2(29) = 2 : hhai(29) = 7885
        dmk(30) = 236 : dmk2(30) = 2 : hhai(30) = 45740
        dmk(31) = 163 : dmk2(31) = 2 : hhai(31) = 6305
        dmk(32) = 415 : dmk2(32) = 2 : hhai(32) = 7660
        dmk(33) = 136 : dmk2(33) = 2 : hhai(33) = 7475
        dmk(34) = 245 : dmk2(34) = 2 : hhai(34) = 6775
        dmk(35) = 465 : dmk2(35) = 2 : hhai(35) = 16550
        dmk(36) = 153 : dmk2(36) = 2 : hhai(36) = 9805
        dmk(37) = 523 : dmk2(37) = 2 : hhai(37) = 12770
        dmk(38) = 531 : dmk2(38) = 2 : hhai(38) = 47275
        dmk(39) = 546 : dmk2(39) = 2 : hhai(39) = 19375
        ' Row 40 is the only entry in the three tables with a count of 1. dmk2 over these rows
        ' sums to 159, against kazz of 193.
        dmk(40) = 325 : dmk2(40) = 1 : hhai(40) = 11050
        ' As in r2143, this conversion must stay after the last dmk assignment. If it ran earlier,
        ' sdmk would still hold the codes of whichever table was loaded before.
        For aW = 1 To 40 Step 1
            sdmk(aW) = dmk(aW).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads a third table in the same shape. r2143, r2145 and r2146 can be called in any order,
    ''' and whichever ran last decides the data.
    ''' </summary>
    Sub r2146()
        ' Here the top two orders each occurred 19 times in 288 races, about 6.6 percent each.
        kazz = 288
        aa(1) = 40 : aa(2) = 29 : aa(3) = 7 : aa(4) = 15 : aa(5) = 4 : aa(6) = 6
        '------------------------------------------------------------------------------------------------------------------------
        dmk(1) = 124 : dmk2(1) = 19 : hhai(1) = 816
        ' Rows 1 and 2 tie at 19, so the first code, 124, is only one of two equally frequent
        ' orders. Code that treats row 1 as the single most common order would pass over 142.
        dmk(2) = 142 : dmk2(2) = 19 : hhai(2) = 1564
        dmk(3) = 126 : dmk2(3) = 15 : hhai(3) = 2437
        dmk(4) = 214 : dmk2(4) = 14 : hhai(4) = 1194
        dmk(5) = 123 : dmk2(5) = 12 : hhai(5) = 1931
        dmk(6) = 216 : dmk2(6) = 12 : hhai(6) = 3204
        dmk(7) = 241 : dmk2(7) = 11 : hhai(7) = 3568
        dmk(8) = 145 : dmk2(8) = 8 : hhai(8) = 2768
        dmk(9) = 146 : dmk2(9) = 8 : hhai(9) = 2096
        dmk(10) = 213 : dmk2(10) = 8 : hhai(10) = 2816
        dmk(11) = 412 : dmk2(11) = 7 : hhai(11) = 3357
        dmk(12) = 246 : dmk2(12) = 6 : hhai(12) = 3995
        dmk(13) = 164 : dmk2(13) = 6 : hhai(13) = 3998
        dmk(14) = 426 : dmk2(14) = 5 : hhai(14) = 3582
        ' Rows 15 to 23 all share a count of 4, a run of nine ties, and their order within that
        ' run has no meaning.
        dmk(15) = 162 : dmk2(15) = 4 : hhai(15) = 4022
        dmk(16) = 254 : dmk2(16) = 4 : hhai(16) = 14450
        dmk(17) = 261 : dmk2(17) = 4 : hhai(17) = 3867
        dmk(18) = 264 : dmk2(18) = 4 : hhai(18) = 10117
        dmk(19) = 134 : dmk2(19) = 4 : hhai(19) = 2855
        dmk(20) = 413 : dmk2(20) = 4 : hhai(20) = 15415
        dmk(21) = 421 : dmk2(21) = 4 : hhai(21) = 5240
        dmk(22) = 125 : dmk2(22) = 4 : hhai(22) = 3375
        dmk(23) = 452 : dmk2(23) = 4 : hhai(23) = 17927
        dmk(24) = 156 : dmk2(24) = 3 : hhai(24) = 9723
        dmk(25) = 234 : dmk2(25) = 3 : hhai(25) = 6230
        dmk(26) = 132 : dmk2(26) = 3 : hhai(26) = 3786
        dmk(27) = 243 : dmk2(27) = 3 : hhai(27) = 5226
        dmk(28) = 415 : dmk2(28) = 3 : hhai(28) = 8633
        dmk(29) = 163 : dmk2(29) = 3 : hhai(29) = 4583
        dmk(30) = 251 : dmk2(30) = 3 : hhai(30) = 9293
        dmk(31) = 215 : dmk2(31) = 3 : hhai(31) = 2103
        ' Code 514 has the largest hhai in this table, 52183, with a count of only 3.
        dmk(32) = 514 : dmk2(32) = 3 : hhai(32) = 52183
        dmk(33) = 623 : dmk2(33) = 3 : hhai(33) = 21680
        dmk(34) = 346 : dmk2(34) = 2 : hhai(34) = 19580
        dmk(35) = 362 : dmk2(35) = 2 : hhai(35) = 20220
        dmk(36) = 245 : dmk2(36) = 2 : hhai(36) = 3735
        dmk(37) = 154 : dmk2(37) = 2 : hhai(37) = 4020
        dmk(38) = 135 : dmk2(38) = 2 : hhai(38) = 2405
        dmk(39) = 236 : dmk2(39) = 2 : hhai(39) = 2230
        ' Summing dmk2 over all forty rows gives 230 of kazz's 288 races, leaving 58 on orders
        ' that are not listed.
        dmk(40) = 423 : dmk2(40) = 2 : hhai(40) = 12070
        For aW = 1 To 40 Step 1
            sdmk(aW) = dmk(aW).ToString
        Next
    End Sub
End Class
