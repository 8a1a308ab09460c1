' Three parameterless routines each load one fixed table of numbers into variables that none of
' them declares: a scalar kazz, six values in aa(1) to aa(6), and forty rows held side by side in
' dmk, dmk2 and hhai at matching indexes. Each routine writes to exactly the same slots, so
' whichever ran last decides what later code reads, and nothing from an earlier call survives.
' Each one ends by copying dmk into sdmk as text, so sdmk agrees with dmk only after a routine has
' finished. None of them reads input or returns a value.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the first table; its rows are ordered so that dmk2 never rises from one index to the
    ''' next (30 down to 3), while hhai follows no order.
    ''' </summary>
    Sub r1352()
        ' kazz is not the total of the forty dmk2 entries here: they add up to 336, not 405, so it
        ' cannot be rebuilt from these rows.
        kazz = 405
        ' Index 0 of aa is never written, so code reading aa should start at 1; here the six
        ' values total 100.
        aa(1) = 59
        aa(2) = 10
        aa(3) = 18
        aa(4) = 5
        aa(5) = 7
        aa(6) = 1

        ' Row i is spread across dmk(i), dmk2(i) and hhai(i), so moving or removing one entry
        ' means changing all three arrays at the same index.
        dmk(1) = 153
        dmk2(1) = 30
        hhai(1) = 1615

        dmk(2) = 135
        dmk2(2) = 27
        hhai(2) = 1027

        dmk(3) = 132
        dmk2(3) = 27
        hhai(3) = 1002

        dmk(4) = 123
        dmk2(4) = 21
        hhai(4) = 1700

        dmk(5) = 124
        dmk2(5) = 19
        hhai(5) = 1864

        dmk(6) = 152
        dmk2(6) = 16
        hhai(6) = 2093

        dmk(7) = 134
        dmk2(7) = 14
        hhai(7) = 1432

        dmk(8) = 125
        dmk2(8) = 13
        hhai(8) = 2743

        dmk(9) = 136
        dmk2(9) = 12
        hhai(9) = 3980

        dmk(10) = 145
        dmk2(10) = 12
        hhai(10) = 3000

        dmk(11) = 315
        dmk2(11) = 12
        hhai(11) = 3777

        dmk(12) = 154
        dmk2(12) = 9
        hhai(12) = 4965

        dmk(13) = 143
        dmk2(13) = 8
        hhai(13) = 3176

        dmk(14) = 162
        dmk2(14) = 7
        hhai(14) = 4165

        dmk(15) = 213
        dmk2(15) = 7
        hhai(15) = 6854

        dmk(16) = 126
        dmk2(16) = 7
        hhai(16) = 3265

        dmk(17) = 312
        dmk2(17) = 6
        hhai(17) = 3715

        dmk(18) = 351
        dmk2(18) = 6
        hhai(18) = 5933

        dmk(19) = 361
        dmk2(19) = 6
        hhai(19) = 20498

        dmk(20) = 325
        dmk2(20) = 5
        hhai(20) = 6280

        dmk(21) = 214
        dmk2(21) = 5
        hhai(21) = 7694

        dmk(22) = 352
        dmk2(22) = 5
        hhai(22) = 17762

        dmk(23) = 215
        dmk2(23) = 5
        hhai(23) = 5106

        dmk(24) = 231
        dmk2(24) = 4
        hhai(24) = 5615

        dmk(25) = 164
        dmk2(25) = 4
        hhai(25) = 11307

        dmk(26) = 314
        dmk2(26) = 4
        hhai(26) = 3312

        dmk(27) = 146
        dmk2(27) = 4
        hhai(27) = 5980

        dmk(28) = 512
        dmk2(28) = 4
        hhai(28) = 11490

        dmk(29) = 513
        dmk2(29) = 4
        hhai(29) = 3787

        dmk(30) = 316
        dmk2(30) = 3
        hhai(30) = 2866

        dmk(31) = 163
        dmk2(31) = 3
        hhai(31) = 17646

        dmk(32) = 341
        dmk2(32) = 3
        hhai(32) = 9713

        dmk(33) = 342
        dmk2(33) = 3
        hhai(33) = 17380

        dmk(34) = 241
        dmk2(34) = 3
        hhai(34) = 6103

        dmk(35) = 251
        dmk2(35) = 3
        hhai(35) = 5203

        dmk(36) = 156
        dmk2(36) = 3
        hhai(36) = 4356

        dmk(37) = 412
        dmk2(37) = 3
        hhai(37) = 12353

        dmk(38) = 142
        dmk2(38) = 3
        hhai(38) = 7690

        dmk(39) = 216
        dmk2(39) = 3
        hhai(39) = 4126

        dmk(40) = 531
        dmk2(40) = 3
        hhai(40) = 6960

        ' Runs after all forty dmk values are set, so each string matches its number, for example
        ' dmk(1) = 153 gives sdmk(1) = "153"; any array that cannot hold index 40 fails here or
        ' earlier with an index error.
        For sx = 1 To 40
            sdmk(sx) = dmk(sx).ToString
        Next

    End Sub
    ''' <summary>
    ''' Loads the second table, whose dmk2 column falls from 5 to 0; these six aa values total 99,
    ''' not 100.
    ''' </summary>
    Sub r1354()
        ' Here kazz does equal the dmk2 column's sum: 5+5+3×3+2×6+1×18 = 49, counting rows 1 to
        ' 29.
        kazz = 49
        aa(1) = 63
        aa(2) = 2
        aa(3) = 18
        aa(4) = 4
        aa(5) = 10
        aa(6) = 2

        dmk(1) = 132
        dmk2(1) = 5
        hhai(1) = 1082

        dmk(2) = 134
        dmk2(2) = 5
        hhai(2) = 948

        dmk(3) = 124
        dmk2(3) = 3
        hhai(3) = 3050

        dmk(4) = 146
        dmk2(4) = 3
        hhai(4) = 5480

        dmk(5) = 154
        dmk2(5) = 3
        hhai(5) = 2460

        dmk(6) = 142
        dmk2(6) = 2
        hhai(6) = 2660

        dmk(7) = 145
        dmk2(7) = 2
        hhai(7) = 2740

        dmk(8) = 135
        dmk2(8) = 2
        hhai(8) = 650

        dmk(9) = 136
        dmk2(9) = 2
        hhai(9) = 7955

        dmk(10) = 314
        dmk2(10) = 2
        hhai(10) = 4350

        dmk(11) = 351
        dmk2(11) = 2
        hhai(11) = 4700

        dmk(12) = 156
        dmk2(12) = 1
        hhai(12) = 6150

        dmk(13) = 163
        dmk2(13) = 1
        hhai(13) = 4210

        dmk(14) = 213
        dmk2(14) = 1
        hhai(14) = 3670

        dmk(15) = 312
        dmk2(15) = 1
        hhai(15) = 4020

        dmk(16) = 153
        dmk2(16) = 1
        hhai(16) = 1050

        dmk(17) = 315
        dmk2(17) = 1
        hhai(17) = 750

        dmk(18) = 316
        dmk2(18) = 1
        hhai(18) = 4430

        dmk(19) = 324
        dmk2(19) = 1
        hhai(19) = 6390

        dmk(20) = 345
        dmk2(20) = 1
        hhai(20) = 5790

        dmk(21) = 143
        dmk2(21) = 1
        hhai(21) = 3710

        dmk(22) = 431
        dmk2(22) = 1
        hhai(22) = 26990

        dmk(23) = 465
        dmk2(23) = 1
        hhai(23) = 11820

        dmk(24) = 516
        dmk2(24) = 1
        hhai(24) = 13280

        dmk(25) = 521
        dmk2(25) = 1
        hhai(25) = 19120

        dmk(26) = 523
        dmk2(26) = 1
        hhai(26) = 16280

        dmk(27) = 531
        dmk2(27) = 1
        hhai(27) = 9380

        dmk(28) = 532
        dmk2(28) = 1
        hhai(28) = 29410

        dmk(29) = 613
        dmk2(29) = 1
        hhai(29) = 7980

        ' Rows 30 to 40 keep a dmk code but set dmk2 and hhai to 0, so code that divides by dmk2
        ' or hhai, or ranks by them, meets zeros here, unlike the other two tables.
        dmk(30) = 243
        dmk2(30) = 0
        hhai(30) = 0

        dmk(31) = 245
        dmk2(31) = 0
        hhai(31) = 0

        dmk(32) = 246
        dmk2(32) = 0
        hhai(32) = 0

        dmk(33) = 251
        dmk2(33) = 0
        hhai(33) = 0

        dmk(34) = 253
        dmk2(34) = 0
        hhai(34) = 0

        dmk(35) = 254
        dmk2(35) = 0
        hhai(35) = 0

        dmk(36) = 256
        dmk2(36) = 0
        hhai(36) = 0

        dmk(37) = 261
        dmk2(37) = 0
        hhai(37) = 0

        dmk(38) = 263
        dmk2(38) = 0
        hhai(38) = 0

        dmk(39) = 264
        dmk2(39) = 0
        hhai(39) = 0

        dmk(40) = 265
        dmk2(40) = 0
        hhai(40) = 0

        ' Also converts the zero-count rows, so sdmk still has forty entries even though only
        ' twenty-nine carry nonzero counts.
        For sx = 1 To 40
            sdmk(sx) = dmk(sx).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads the third table, again sorted so that dmk2 does not increase, from 9 down to 1; its
    ''' six aa values total 100.
    ''' </summary>
    Sub r1356()
        ' The forty dmk2 entries add up to 95 (9+6+5+4×5+3×4+2×15+1×13) against a kazz of 111, so,
        ' as with the first table, kazz is set independently of the rows.
        kazz = 111
        aa(1) = 54
        aa(2) = 8
        aa(3) = 19
        aa(4) = 7
        aa(5) = 7
        aa(6) = 5

        ' Each dmk here is a three-digit code whose digits are all different, so it cannot collide
        ' with a row index; rows with equal dmk2 are not ordered by hhai.
        dmk(1) = 123
        dmk2(1) = 9
        hhai(1) = 2242

        dmk(2) = 135
        dmk2(2) = 6
        hhai(2) = 1193

        dmk(3) = 153
        dmk2(3) = 5
        hhai(3) = 868

        dmk(4) = 125
        dmk2(4) = 4
        hhai(4) = 1612

        dmk(5) = 143
        dmk2(5) = 4
        hhai(5) = 2045

        dmk(6) = 132
        dmk2(6) = 4
        hhai(6) = 1567

        dmk(7) = 156
        dmk2(7) = 4
        hhai(7) = 2302

        dmk(8) = 163
        dmk2(8) = 4
        hhai(8) = 4495

        dmk(9) = 136
        dmk2(9) = 3
        hhai(9) = 1270

        dmk(10) = 312
        dmk2(10) = 3
        hhai(10) = 2280

        dmk(11) = 315
        dmk2(11) = 3
        hhai(11) = 1393

        dmk(12) = 421
        dmk2(12) = 3
        hhai(12) = 17600

        dmk(13) = 126
        dmk2(13) = 2
        hhai(13) = 5505

        dmk(14) = 162
        dmk2(14) = 2
        hhai(14) = 2685

        dmk(15) = 146
        dmk2(15) = 2
        hhai(15) = 7820

        dmk(16) = 231
        dmk2(16) = 2
        hhai(16) = 7985

        dmk(17) = 253
        dmk2(17) = 2
        hhai(17) = 765

        dmk(18) = 152
        dmk2(18) = 2
        hhai(18) = 2270

        dmk(19) = 134
        dmk2(19) = 2
        hhai(19) = 1330

        dmk(20) = 316
        dmk2(20) = 2
        hhai(20) = 5765

        dmk(21) = 325
        dmk2(21) = 2
        hhai(21) = 30885

        dmk(22) = 351
        dmk2(22) = 2
        hhai(22) = 2270

        dmk(23) = 352
        dmk2(23) = 2
        hhai(23) = 16300

        dmk(24) = 365
        dmk2(24) = 2
        hhai(24) = 8220

        dmk(25) = 154
        dmk2(25) = 2
        hhai(25) = 6375

        dmk(26) = 461
        dmk2(26) = 2
        hhai(26) = 30100

        dmk(27) = 634
        dmk2(27) = 2
        hhai(27) = 48210

        dmk(28) = 164
        dmk2(28) = 1
        hhai(28) = 5560

        dmk(29) = 314
        dmk2(29) = 1
        hhai(29) = 1710

        dmk(30) = 165
        dmk2(30) = 1
        hhai(30) = 2670

        dmk(31) = 213
        dmk2(31) = 1
        hhai(31) = 4610

        dmk(32) = 324
        dmk2(32) = 1
        hhai(32) = 10180

        dmk(33) = 214
        dmk2(33) = 1
        hhai(33) = 11890

        dmk(34) = 345
        dmk2(34) = 1
        hhai(34) = 22790

        dmk(35) = 124
        dmk2(35) = 1
        hhai(35) = 770

        dmk(36) = 145
        dmk2(36) = 1
        hhai(36) = 1420

        dmk(37) = 356
        dmk2(37) = 1
        hhai(37) = 6300

        dmk(38) = 361
        dmk2(38) = 1
        hhai(38) = 16550

        dmk(39) = 241
        dmk2(39) = 1
        hhai(39) = 28540

        dmk(40) = 416
        dmk2(40) = 1
        hhai(40) = 24590

        ' Same conversion as in the other two routines, and it must stay last so that sdmk
        ' reflects this table rather than whichever one was loaded before.
        For sx = 1 To 40
            sdmk(sx) = dmk(sx).ToString
        Next

    End Sub
End Class
