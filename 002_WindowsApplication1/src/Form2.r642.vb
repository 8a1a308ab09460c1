Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports System.Drawing.Color
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each scenario overwrites kazz, every aa slot and all 40 rows, so loading one leaves nothing
    ''' behind from a previously loaded scenario.
    ''' </summary>
    Public Sub r6421()
        '6421
        kazz = 452
        ' The six values written here add to 101. In r6423 they add to 99 and in r6425 to 100, so
        ' these writes keep no fixed total across scenarios.
        aa(1) = 26
        aa(2) = 20
        aa(3) = 6
        aa(4) = 23
        aa(5) = 3
        aa(6) = 23
        ' A row is one combination of three different digits from 1 to 6, with its frequency and
        ' its payout. Digit order matters: 416 and 641 are separate rows. Rows run from highest to
        ' lowest frequency, tied rows are in no particular order, and payouts are not sorted. dmk
        ' and dmk2 are String arrays, so these numbers are stored as their text, for example "416"
        ' and "16".
        dmk(1) = 416 : dmk2(1) = 16 : hhai(1) = 4845
        ' Frequencies in this scenario fall from 16 to 4 and add to 318 over the 40 rows, which is
        ' below kazz = 452.
        dmk(2) = 124 : dmk2(2) = 15 : hhai(2) = 2322
        dmk(3) = 641 : dmk2(3) = 14 : hhai(3) = 4815
        dmk(4) = 146 : dmk2(4) = 13 : hhai(4) = 2800
        dmk(5) = 126 : dmk2(5) = 12 : hhai(5) = 2208
        dmk(6) = 264 : dmk2(6) = 12 : hhai(6) = 5245
        dmk(7) = 426 : dmk2(7) = 11 : hhai(7) = 2301
        dmk(8) = 621 : dmk2(8) = 11 : hhai(8) = 3641
        dmk(9) = 216 : dmk2(9) = 11 : hhai(9) = 5303
        dmk(10) = 214 : dmk2(10) = 10 : hhai(10) = 4583
        dmk(11) = 462 : dmk2(11) = 10 : hhai(11) = 2426
        dmk(12) = 612 : dmk2(12) = 9 : hhai(12) = 6215
        dmk(13) = 143 : dmk2(13) = 9 : hhai(13) = 5658
        dmk(14) = 123 : dmk2(14) = 9 : hhai(14) = 4111
        dmk(15) = 421 : dmk2(15) = 8 : hhai(15) = 5378
        dmk(16) = 162 : dmk2(16) = 8 : hhai(16) = 3632
        dmk(17) = 642 : dmk2(17) = 8 : hhai(17) = 1566
        dmk(18) = 164 : dmk2(18) = 7 : hhai(18) = 3025
        dmk(19) = 465 : dmk2(19) = 7 : hhai(19) = 3845
        dmk(20) = 142 : dmk2(20) = 7 : hhai(20) = 2948
        dmk(21) = 132 : dmk2(21) = 7 : hhai(21) = 4642
        dmk(22) = 632 : dmk2(22) = 7 : hhai(22) = 17301
        dmk(23) = 241 : dmk2(23) = 7 : hhai(23) = 7421
        dmk(24) = 432 : dmk2(24) = 7 : hhai(24) = 9997
        ' hhai(25) and hhai(27) are both 5018, so a payout does not single out a row. Code that
        ' needs one row should find it by index or by dmk, not by payout.
        dmk(25) = 261 : dmk2(25) = 6 : hhai(25) = 5018
        dmk(26) = 624 : dmk2(26) = 6 : hhai(26) = 2640
        dmk(27) = 213 : dmk2(27) = 6 : hhai(27) = 5018
        dmk(28) = 461 : dmk2(28) = 6 : hhai(28) = 2846
        dmk(29) = 613 : dmk2(29) = 6 : hhai(29) = 17118
        dmk(30) = 643 : dmk2(30) = 6 : hhai(30) = 2885
        dmk(31) = 623 : dmk2(31) = 5 : hhai(31) = 9384
        dmk(32) = 156 : dmk2(32) = 5 : hhai(32) = 8884
        dmk(33) = 246 : dmk2(33) = 5 : hhai(33) = 1736
        dmk(34) = 634 : dmk2(34) = 5 : hhai(34) = 9524
        dmk(35) = 413 : dmk2(35) = 5 : hhai(35) = 8026
        dmk(36) = 614 : dmk2(36) = 5 : hhai(36) = 5022
        dmk(37) = 463 : dmk2(37) = 5 : hhai(37) = 8630
        dmk(38) = 152 : dmk2(38) = 4 : hhai(38) = 15882
        dmk(39) = 415 : dmk2(39) = 4 : hhai(39) = 9375
        ' Row 40 is the last index any scenario writes. Code that reads rows should stop at 40.
        dmk(40) = 243 : dmk2(40) = 4 : hhai(40) = 11602

        ' This copy must come after the row assignments, since it reads the dmk values just set.
        For i As Integer = 1 To 40
            ' The loop runs 1 to 40 to match the row indices, and slot 0 of sdmk is not written
            ' here. Because it reads dmk as it stands, a scenario that wrote fewer rows would copy
            ' the previous scenario's leftover entries into sdmk.
            sdmk(i) = dmk(i).ToString
        Next i
    End Sub
    ''' <summary>
    ''' Loads the second scenario with the same layout as r6421: kazz, the six aa slots, 40 rows in
    ''' falling frequency order, and the same final copy into sdmk. Calling it replaces whatever
    ''' scenario was loaded before.
    ''' </summary>
    Public Sub r6423()
        '6423
        kazz = 228
        aa(1) = 18
        aa(2) = 23
        aa(3) = 14
        aa(4) = 26
        aa(5) = 3
        aa(6) = 15
        ' Frequencies here run from 8 down to 2 and add to 164 (8 + 4×7 + 5×6 + 5×5 + 7×4 + 9×3 +
        ' 9×2), which is below kazz = 228.
        dmk(1) = 146 : dmk2(1) = 8 : hhai(1) = 5858
        dmk(2) = 263 : dmk2(2) = 7 : hhai(2) = 4990
        dmk(3) = 264 : dmk2(3) = 7 : hhai(3) = 4525
        dmk(4) = 461 : dmk2(4) = 7 : hhai(4) = 2931
        dmk(5) = 462 : dmk2(5) = 7 : hhai(5) = 5428
        dmk(6) = 364 : dmk2(6) = 6 : hhai(6) = 6895
        dmk(7) = 423 : dmk2(7) = 6 : hhai(7) = 6356
        dmk(8) = 126 : dmk2(8) = 6 : hhai(8) = 3895
        dmk(9) = 236 : dmk2(9) = 6 : hhai(9) = 2695
        dmk(10) = 463 : dmk2(10) = 6 : hhai(10) = 5876
        dmk(11) = 456 : dmk2(11) = 5 : hhai(11) = 7476
        dmk(12) = 326 : dmk2(12) = 5 : hhai(12) = 10376
        dmk(13) = 623 : dmk2(13) = 5 : hhai(13) = 9924
        dmk(14) = 632 : dmk2(14) = 5 : hhai(14) = 6192
        dmk(15) = 642 : dmk2(15) = 5 : hhai(15) = 3252
        dmk(16) = 214 : dmk2(16) = 4 : hhai(16) = 11332
        dmk(17) = 125 : dmk2(17) = 4 : hhai(17) = 16282
        dmk(18) = 362 : dmk2(18) = 4 : hhai(18) = 5225
        dmk(19) = 246 : dmk2(19) = 4 : hhai(19) = 2647
        dmk(20) = 413 : dmk2(20) = 4 : hhai(20) = 10090
        dmk(21) = 213 : dmk2(21) = 4 : hhai(21) = 9510
        dmk(22) = 432 : dmk2(22) = 4 : hhai(22) = 5612
        dmk(23) = 435 : dmk2(23) = 3 : hhai(23) = 11620
        dmk(24) = 451 : dmk2(24) = 3 : hhai(24) = 16880
        dmk(25) = 164 : dmk2(25) = 3 : hhai(25) = 6933
        dmk(26) = 243 : dmk2(26) = 3 : hhai(26) = 3203
        dmk(27) = 142 : dmk2(27) = 3 : hhai(27) = 11640
        dmk(28) = 123 : dmk2(28) = 3 : hhai(28) = 5790
        dmk(29) = 234 : dmk2(29) = 3 : hhai(29) = 5813
        dmk(30) = 425 : dmk2(30) = 3 : hhai(30) = 9590
        ' At 38320, this is the largest payout in this scenario, on a row whose frequency is only
        ' 3.
        dmk(31) = 312 : dmk2(31) = 3 : hhai(31) = 38320
        dmk(32) = 412 : dmk2(32) = 2 : hhai(32) = 9110
        dmk(33) = 136 : dmk2(33) = 2 : hhai(33) = 3590
        dmk(34) = 421 : dmk2(34) = 2 : hhai(34) = 6075
        dmk(35) = 162 : dmk2(35) = 2 : hhai(35) = 3800
        dmk(36) = 261 : dmk2(36) = 2 : hhai(36) = 4000
        dmk(37) = 426 : dmk2(37) = 2 : hhai(37) = 1450
        dmk(38) = 215 : dmk2(38) = 2 : hhai(38) = 13820
        dmk(39) = 231 : dmk2(39) = 2 : hhai(39) = 4540
        ' Row 40 shares its frequency of 2 with rows 32 to 39, so its place after them carries no
        ' ranking meaning.
        dmk(40) = 436 : dmk2(40) = 2 : hhai(40) = 5245

        ' This is the same copy as in r6421. It has to run after all 40 row writes, or sdmk would
        ' mix this scenario's text with the previous scenario's.
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next i
    End Sub


    ''' <summary>
    ''' Loads the third scenario in the same layout as r6421 and r6423. Its frequencies are the
    ''' smallest of the three, from 6 down to 1, and more than half the rows occur only once.
    ''' </summary>
    Public Sub r6425()
        '6425
        kazz = 81
        ' The values are written to the same six aa slots as in the other scenarios, so the last
        ' scenario loaded decides what aa holds.
        aa(1) = 17
        aa(2) = 17
        aa(3) = 5
        aa(4) = 27
        aa(5) = 9
        aa(6) = 25
        ' The 40 rows need not cover every outcome. Here their frequencies add to 6 + 4 + 5×3 +
        ' 12×2 + 21×1 = 70, below kazz = 81.
        dmk(1) = 421 : dmk2(1) = 6 : hhai(1) = 7543
        dmk(2) = 426 : dmk2(2) = 4 : hhai(2) = 2122
        dmk(3) = 246 : dmk2(3) = 3 : hhai(3) = 3016
        dmk(4) = 462 : dmk2(4) = 3 : hhai(4) = 2066
        dmk(5) = 614 : dmk2(5) = 3 : hhai(5) = 8343
        dmk(6) = 642 : dmk2(6) = 3 : hhai(6) = 6606
        dmk(7) = 652 : dmk2(7) = 3 : hhai(7) = 7753
        dmk(8) = 451 : dmk2(8) = 2 : hhai(8) = 8085
        dmk(9) = 134 : dmk2(9) = 2 : hhai(9) = 2830
        dmk(10) = 463 : dmk2(10) = 2 : hhai(10) = 9955
        dmk(11) = 465 : dmk2(11) = 2 : hhai(11) = 4225
        ' Rows using the digit 5, such as 546, 652 and 625, are more common in this scenario than
        ' in the other two. Any digit from 1 to 6 can appear.
        dmk(12) = 546 : dmk2(12) = 2 : hhai(12) = 16525
        dmk(13) = 416 : dmk2(13) = 2 : hhai(13) = 3000
        dmk(14) = 623 : dmk2(14) = 2 : hhai(14) = 8275
        dmk(15) = 624 : dmk2(15) = 2 : hhai(15) = 1185
        dmk(16) = 625 : dmk2(16) = 2 : hhai(16) = 7080
        dmk(17) = 634 : dmk2(17) = 2 : hhai(17) = 21180
        dmk(18) = 136 : dmk2(18) = 2 : hhai(18) = 5390
        dmk(19) = 241 : dmk2(19) = 2 : hhai(19) = 6895
        dmk(20) = 254 : dmk2(20) = 1 : hhai(20) = 10430
        dmk(21) = 256 : dmk2(21) = 1 : hhai(21) = 9820
        dmk(22) = 261 : dmk2(22) = 1 : hhai(22) = 3090
        dmk(23) = 264 : dmk2(23) = 1 : hhai(23) = 7440
        dmk(24) = 324 : dmk2(24) = 1 : hhai(24) = 5770
        dmk(25) = 346 : dmk2(25) = 1 : hhai(25) = 27060
        dmk(26) = 356 : dmk2(26) = 1 : hhai(26) = 12890
        dmk(27) = 364 : dmk2(27) = 1 : hhai(27) = 10030
        dmk(28) = 413 : dmk2(28) = 1 : hhai(28) = 13570
        dmk(29) = 125 : dmk2(29) = 1 : hhai(29) = 11210
        dmk(30) = 143 : dmk2(30) = 1 : hhai(30) = 5200
        dmk(31) = 145 : dmk2(31) = 1 : hhai(31) = 2070
        dmk(32) = 146 : dmk2(32) = 1 : hhai(32) = 1030
        dmk(33) = 152 : dmk2(33) = 1 : hhai(33) = 4150
        dmk(34) = 156 : dmk2(34) = 1 : hhai(34) = 6320
        dmk(35) = 162 : dmk2(35) = 1 : hhai(35) = 7350
        dmk(36) = 512 : dmk2(36) = 1 : hhai(36) = 15090
        ' At 54420, this is the largest payout in any of the three scenarios and is above 32767.
        ' Whatever type holds hhai must accept values of that size.
        dmk(37) = 536 : dmk2(37) = 1 : hhai(37) = 54420
        dmk(38) = 541 : dmk2(38) = 1 : hhai(38) = 47590
        dmk(39) = 542 : dmk2(39) = 1 : hhai(39) = 4050
        ' The last row has frequency 1, like rows 20 to 39. It is the twenty-first
        ' single-occurrence row counted in the total of 70.
        dmk(40) = 165 : dmk2(40) = 1 : hhai(40) = 10950

        ' This copy ends the load, the same as in the other scenarios. After it, dmk and sdmk hold
        ' matching text for rows 1 to 40.
        For i As Integer = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next i
    End Sub

End Class
