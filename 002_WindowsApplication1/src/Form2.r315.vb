Partial Public Class Form2
    Inherits Form

    ''' <summary>
    ''' Loads one data set. Every loader writes indexes 1 to 40 of dmk, dmk2, hhai and sdmk and 1 to
    ''' 6 of aa, so any call fully replaces the previous set. Index 0 is never written. Each array
    ''' must already be allocated with those indexes before the first write.
    ''' </summary>
    Sub r3152()
        ' kazz is one figure for the whole set, kept apart from the six aa slots and the 40 table
        ' entries. Nothing here derives it from the arrays, so it has to be kept in step by hand
        ' whenever the table below changes.
        kazz = 420
        ' aa has six slots, 1 to 6. That is the same range as the digits used in dmk values. Slot
        ' 0 is left as it was.
        aa(1) = 46
        aa(2) = 11
        aa(3) = 27
        aa(4) = 5
        aa(5) = 7
        aa(6) = 3

        ' Entries run from the highest dmk2 count to the lowest. Ties keep no particular order.
        ' Each dmk value is three distinct digits from 1 to 6, and no order repeats within a set.
        dmk(1) = 132
        ' dmk2(1) holds the largest count in this set, 27. Each later dmk2 is equal or smaller,
        ' falling to 3 at index 40.
        dmk2(1) = 27
        ' hhai plays no part in the ordering. It rides with its own entry, so it rises and falls
        ' down the table: 1292 at index 1 and 8013 at index 9. When entries are moved, dmk, dmk2
        ' and hhai must move together under one index.
        hhai(1) = 1292

        dmk(2) = 135
        dmk2(2) = 24
        hhai(2) = 1230

        dmk(3) = 134
        dmk2(3) = 23
        hhai(3) = 1615

        dmk(4) = 123
        dmk2(4) = 20
        hhai(4) = 1223

        ' 153 uses the same digits as 135 at index 2 but in another order, so both entries may
        ' appear. Only an identical three-digit value would break the no-repeat rule.
        dmk(5) = 153
        dmk2(5) = 19
        hhai(5) = 2160

        dmk(6) = 315
        dmk2(6) = 18
        hhai(6) = 1514

        dmk(7) = 124
        dmk2(7) = 14
        hhai(7) = 3116

        dmk(8) = 314
        dmk2(8) = 13
        hhai(8) = 3326

        ' Indexes 8 and 9 both have count 13, so swapping them still keeps the descending order.
        dmk(9) = 213
        dmk2(9) = 13
        hhai(9) = 8013

        dmk(10) = 312
        dmk2(10) = 11
        hhai(10) = 2195

        dmk(11) = 125
        dmk2(11) = 11
        hhai(11) = 2941

        dmk(12) = 142
        dmk2(12) = 11
        hhai(12) = 4311

        dmk(13) = 325
        dmk2(13) = 11
        hhai(13) = 3967

        dmk(14) = 162
        dmk2(14) = 9
        hhai(14) = 12213

        dmk(15) = 316
        dmk2(15) = 8
        hhai(15) = 2461

        dmk(16) = 345
        dmk2(16) = 8
        hhai(16) = 14517

        dmk(17) = 351
        dmk2(17) = 8
        hhai(17) = 2528

        dmk(18) = 215
        dmk2(18) = 7
        hhai(18) = 6015

        dmk(19) = 152
        dmk2(19) = 6
        hhai(19) = 3726

        dmk(20) = 354
        dmk2(20) = 6
        hhai(20) = 3618

        dmk(21) = 326
        dmk2(21) = 5
        hhai(21) = 27466

        dmk(22) = 136
        dmk2(22) = 5
        hhai(22) = 1576

        dmk(23) = 356
        dmk2(23) = 5
        hhai(23) = 9744

        dmk(24) = 453
        dmk2(24) = 5
        hhai(24) = 18808

        dmk(25) = 261
        dmk2(25) = 4
        hhai(25) = 23370

        dmk(26) = 352
        dmk2(26) = 4
        hhai(26) = 2960

        dmk(27) = 156
        dmk2(27) = 4
        hhai(27) = 4545

        dmk(28) = 214
        dmk2(28) = 4
        hhai(28) = 8427

        dmk(29) = 126
        dmk2(29) = 4
        hhai(29) = 9580

        dmk(30) = 531
        dmk2(30) = 4
        hhai(30) = 4475

        dmk(31) = 341
        dmk2(31) = 3
        hhai(31) = 11886

        dmk(32) = 154
        dmk2(32) = 3
        hhai(32) = 4323

        dmk(33) = 145
        dmk2(33) = 3
        hhai(33) = 8010

        dmk(34) = 146
        dmk2(34) = 3
        hhai(34) = 16556

        dmk(35) = 235
        dmk2(35) = 3
        hhai(35) = 11753

        dmk(36) = 324
        dmk2(36) = 3
        hhai(36) = 7960

        dmk(37) = 361
        dmk2(37) = 3
        hhai(37) = 10513

        dmk(38) = 362
        dmk2(38) = 3
        hhai(38) = 8486

        dmk(39) = 413
        dmk2(39) = 3
        hhai(39) = 9486

        dmk(40) = 436
        dmk2(40) = 3
        hhai(40) = 20403

        ' The bound 40 must match the number of entries set above. An extra entry would never
        ' reach sdmk, and a shorter table would leave text from an earlier call in the unused
        ' slots.
        For a = 1 To 40
            ' ToString turns each three-digit dmk into a three-character string with no padding or
            ' separators, so 132 becomes "132". This loop must run after every dmk slot is set, or
            ' sdmk would copy values from the previous set.
            sdmk(a) = dmk(a).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout and ordering rules as r3152; only the values differ.
    ''' </summary>
    Sub r3154()
        ' Each loader sets kazz outright, here 348 against 420 in r3152, so switching sets needs
        ' no reset beforehand.
        kazz = 348
        aa(1) = 44
        aa(2) = 7
        aa(3) = 28
        aa(4) = 8
        aa(5) = 10
        ' aa(6) equals r3152's value of 3 but is still written. This way every slot from 1 to 6 is
        ' replaced on each call.
        aa(6) = 3

        ' 132 leads both this set and r3152, but with count 19 here against 27 there. An entry's
        ' position and figures come only from the loader that last ran.
        dmk(1) = 132
        dmk2(1) = 19
        hhai(1) = 2393

        dmk(2) = 314
        dmk2(2) = 18
        hhai(2) = 2185

        dmk(3) = 135
        dmk2(3) = 17
        hhai(3) = 1240

        dmk(4) = 153
        dmk2(4) = 16
        hhai(4) = 2303

        dmk(5) = 134
        dmk2(5) = 15
        hhai(5) = 1456

        dmk(6) = 315
        dmk2(6) = 14
        hhai(6) = 1726

        dmk(7) = 143
        dmk2(7) = 12
        hhai(7) = 2829

        ' 513 has the same digits as 135 at index 3 and 153 at index 4. All three are distinct
        ' orders, so they coexist. The tie on count 12 with index 7 allows either of them first.
        dmk(8) = 513
        dmk2(8) = 12
        hhai(8) = 6379

        dmk(9) = 123
        dmk2(9) = 10
        hhai(9) = 2094

        dmk(10) = 125
        dmk2(10) = 9
        hhai(10) = 5261

        dmk(11) = 341
        dmk2(11) = 9
        hhai(11) = 3510

        dmk(12) = 152
        dmk2(12) = 9
        hhai(12) = 6513

        dmk(13) = 316
        dmk2(13) = 8
        hhai(13) = 2605

        dmk(14) = 124
        dmk2(14) = 6
        hhai(14) = 3470

        dmk(15) = 145
        dmk2(15) = 6
        hhai(15) = 5238

        dmk(16) = 354
        dmk2(16) = 6
        hhai(16) = 1613

        dmk(17) = 413
        dmk2(17) = 6
        hhai(17) = 6336

        dmk(18) = 136
        dmk2(18) = 6
        hhai(18) = 3078

        dmk(19) = 142
        dmk2(19) = 5
        hhai(19) = 4700

        dmk(20) = 146
        dmk2(20) = 5
        hhai(20) = 7428

        dmk(21) = 126
        dmk2(21) = 5
        hhai(21) = 7060

        dmk(22) = 324
        dmk2(22) = 5
        hhai(22) = 2458

        dmk(23) = 325
        dmk2(23) = 4
        hhai(23) = 10082

        dmk(24) = 154
        dmk2(24) = 4
        hhai(24) = 9965

        dmk(25) = 351
        dmk2(25) = 4
        hhai(25) = 1792

        dmk(26) = 213
        dmk2(26) = 4
        hhai(26) = 8680

        dmk(27) = 356
        dmk2(27) = 4
        hhai(27) = 10600

        dmk(28) = 215
        dmk2(28) = 4
        hhai(28) = 14705

        dmk(29) = 431
        dmk2(29) = 4
        hhai(29) = 5637

        dmk(30) = 312
        dmk2(30) = 4
        hhai(30) = 2820

        dmk(31) = 534
        dmk2(31) = 4
        hhai(31) = 18450

        dmk(32) = 156
        dmk2(32) = 3
        hhai(32) = 9286

        dmk(33) = 164
        dmk2(33) = 3
        hhai(33) = 10946

        dmk(34) = 361
        dmk2(34) = 3
        hhai(34) = 4856

        dmk(35) = 412
        dmk2(35) = 3
        ' At 45003 this is the largest hhai in the set, yet its count is only 3. This shows again
        ' that hhai does not follow the table order.
        hhai(35) = 45003

        dmk(36) = 231
        dmk2(36) = 3
        hhai(36) = 11410

        dmk(37) = 415
        dmk2(37) = 3
        hhai(37) = 5613

        dmk(38) = 421
        dmk2(38) = 3
        hhai(38) = 32233

        dmk(39) = 345
        dmk2(39) = 3
        hhai(39) = 7090

        dmk(40) = 254
        dmk2(40) = 3
        hhai(40) = 33083

        ' This uses the same bound as r3152, so this table also has to end exactly at index 40.
        For a = 1 To 40
            sdmk(a) = dmk(a).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout and ordering rules as r3152. This table goes down to counts of 2.
    ''' </summary>
    Sub r3156()
        ' 280 is the lowest kazz of the three sets. As elsewhere, it is independent of the table
        ' contents in the code shown.
        kazz = 280
        aa(1) = 41
        aa(2) = 8
        aa(3) = 28
        aa(4) = 7
        aa(5) = 10
        ' aa(6) is 6 here, against 3 in the other two loaders.
        aa(6) = 6

        ' The counts here start lower than in the other sets, at 18 for index 1, and still never
        ' rise further down the table.
        dmk(1) = 135
        dmk2(1) = 18
        hhai(1) = 1087

        dmk(2) = 316
        dmk2(2) = 14
        hhai(2) = 1738

        dmk(3) = 132
        dmk2(3) = 13
        hhai(3) = 1929

        dmk(4) = 315
        dmk2(4) = 11
        hhai(4) = 1301

        dmk(5) = 314
        dmk2(5) = 10
        hhai(5) = 5955

        dmk(6) = 134
        dmk2(6) = 9
        hhai(6) = 2422

        dmk(7) = 125
        dmk2(7) = 9
        hhai(7) = 4676

        dmk(8) = 136
        dmk2(8) = 9
        hhai(8) = 1778

        dmk(9) = 163
        dmk2(9) = 7
        hhai(9) = 6300

        dmk(10) = 123
        dmk2(10) = 7
        hhai(10) = 3670

        dmk(11) = 152
        dmk2(11) = 5
        hhai(11) = 6486

        dmk(12) = 153
        dmk2(12) = 5
        hhai(12) = 2612

        dmk(13) = 124
        dmk2(13) = 4
        hhai(13) = 8937

        dmk(14) = 164
        dmk2(14) = 4
        hhai(14) = 3330

        dmk(15) = 231
        dmk2(15) = 4
        hhai(15) = 8705

        dmk(16) = 143
        dmk2(16) = 4
        hhai(16) = 2842

        dmk(17) = 156
        dmk2(17) = 4
        hhai(17) = 15955

        dmk(18) = 162
        dmk2(18) = 4
        hhai(18) = 7197

        dmk(19) = 325
        dmk2(19) = 4
        hhai(19) = 8460

        dmk(20) = 341
        dmk2(20) = 4
        hhai(20) = 8590

        dmk(21) = 351
        dmk2(21) = 4
        hhai(21) = 1827

        dmk(22) = 356
        dmk2(22) = 4
        hhai(22) = 3822

        dmk(23) = 531
        dmk2(23) = 4
        hhai(23) = 2700

        dmk(24) = 142
        dmk2(24) = 3
        hhai(24) = 13180

        dmk(25) = 346
        dmk2(25) = 3
        hhai(25) = 3240

        dmk(26) = 312
        dmk2(26) = 3
        hhai(26) = 2690

        dmk(27) = 324
        dmk2(27) = 3
        hhai(27) = 13016

        dmk(28) = 364
        dmk2(28) = 3
        hhai(28) = 8356

        dmk(29) = 463
        dmk2(29) = 3
        ' hhai values in this set span from 1087 at index 1 up to 53743 at index 33. Whatever type
        ' the array has must hold five-digit values.
        hhai(29) = 43460

        dmk(30) = 516
        dmk2(30) = 3
        hhai(30) = 14856

        dmk(31) = 126
        dmk2(31) = 3
        hhai(31) = 6746

        dmk(32) = 561
        dmk2(32) = 3
        hhai(32) = 24976

        dmk(33) = 562
        dmk2(33) = 3
        hhai(33) = 53743

        dmk(34) = 613
        dmk2(34) = 3
        hhai(34) = 16573

        dmk(35) = 631
        dmk2(35) = 3
        hhai(35) = 22376

        dmk(36) = 354
        ' Count 2 first appears at index 36, and indexes 36 to 40 all hold it. Any entry with
        ' count 3 or more must stay above index 36 to keep the order.
        dmk2(36) = 2
        hhai(36) = 5215

        dmk(37) = 165
        dmk2(37) = 2
        hhai(37) = 12215

        dmk(38) = 213
        dmk2(38) = 2
        hhai(38) = 10295

        dmk(39) = 365
        dmk2(39) = 2
        hhai(39) = 3520

        dmk(40) = 416
        dmk2(40) = 2
        hhai(40) = 19415

        ' After this loop, sdmk(1) is "135" and sdmk(40) is "416". Each slot from 1 to 40 is
        ' replaced, so none keeps text from r3152 or r3154.
        For a = 1 To 40
            sdmk(a) = dmk(a).ToString
        Next
    End Sub

End Class
