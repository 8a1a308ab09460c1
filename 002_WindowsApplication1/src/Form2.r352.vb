Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one preset. The arrays must already be sized before the call, reaching index 40 (aa
    ''' index 6), or the first assignment fails. Every slot 1 to 40, aa slots 1 to 6 and kazz are
    ''' overwritten, so switching presets leaves nothing from the previous one in those slots.
    ''' </summary>
    Public Sub r3521()

        ' kazz is one value per preset and is not computed from the table below. The 40 counts
        ' here add up to 243, not 316, so editing the table leaves kazz unchanged unless it is
        ' updated by hand.
        kazz = 316
        ' aa is filled from index 1. Slot 0 of aa, dmk, dmk2, hhai and sdmk is never written by
        ' any preset, so code that reads these arrays should start at 1.
        aa(1) = 24
        aa(2) = 17
        aa(3) = 32
        aa(4) = 5
        aa(5) = 18
        aa(6) = 3
        ' Entries are listed with counts never increasing, here from 12 down to 2, so an entry's
        ' position gives its rank by count.
        dmk(1) = "315"
        ' Each entry i is a triple spread across three parallel arrays: the code in dmk(i), its
        ' count as text in dmk2(i), and a number in hhai(i). Changing one array's slot without the
        ' other two pairs the wrong values.
        dmk2(1) = "12"
        ' Counts are stored as text, so ordering by them needs a numeric conversion first.
        ' Compared as strings, "9" would sort after "12".
        hhai(1) = 2463
        ' "125" here, "215" at slot 21, "251" at slot 27, "152" at slot 24 and "512" at slot 34
        ' are separate entries with separate counts. Digit order matters, so codes must be matched
        ' exactly and not as sets of digits.
        dmk(2) = "125"
        dmk2(2) = "11"
        hhai(2) = 4864
        dmk(3) = "351"
        dmk2(3) = "11"
        hhai(3) = 2713
        dmk(4) = "235"
        dmk2(4) = "10"
        hhai(4) = 2527
        dmk(5) = "123"
        dmk2(5) = "9"
        hhai(5) = 3826
        ' Entries with equal counts are not ordered by hhai. The five entries with count 9 (slots
        ' 5 to 9) carry 3826, 3388, 3373, 3573 and 3234, so sorting by count and then by hhai
        ' would move them.
        dmk(6) = "312"
        dmk2(6) = "9"
        hhai(6) = 3388
        dmk(7) = "132"
        dmk2(7) = "9"
        hhai(7) = 3373
        dmk(8) = "325"
        dmk2(8) = "9"
        hhai(8) = 3573
        dmk(9) = "153"
        dmk2(9) = "9"
        hhai(9) = 3234
        dmk(10) = "354"
        dmk2(10) = "8"
        hhai(10) = 2717
        dmk(11) = "523"
        dmk2(11) = "8"
        hhai(11) = 4421
        dmk(12) = "531"
        dmk2(12) = "8"
        hhai(12) = 2746
        dmk(13) = "213"
        dmk2(13) = "7"
        hhai(13) = 2654
        dmk(14) = "231"
        dmk2(14) = "6"
        hhai(14) = 3531
        dmk(15) = "356"
        dmk2(15) = "6"
        hhai(15) = 4621
        dmk(16) = "513"
        dmk2(16) = "6"
        hhai(16) = 4071
        dmk(17) = "253"
        dmk2(17) = "6"
        hhai(17) = 4303
        dmk(18) = "352"
        dmk2(18) = "6"
        hhai(18) = 3471
        dmk(19) = "532"
        dmk2(19) = "6"
        hhai(19) = 3263
        dmk(20) = "536"
        dmk2(20) = "6"
        hhai(20) = 4023
        dmk(21) = "215"
        dmk2(21) = "5"
        hhai(21) = 4854
        dmk(22) = "314"
        dmk2(22) = "5"
        hhai(22) = 4212
        dmk(23) = "365"
        dmk2(23) = "5"
        hhai(23) = 6924
        dmk(24) = "152"
        dmk2(24) = "5"
        hhai(24) = 2618
        dmk(25) = "135"
        dmk2(25) = "5"
        hhai(25) = 1384
        dmk(26) = "345"
        dmk2(26) = "5"
        hhai(26) = 5858
        dmk(27) = "251"
        dmk2(27) = "5"
        hhai(27) = 5098
        dmk(28) = "143"
        dmk2(28) = "5"
        hhai(28) = 3786
        dmk(29) = "324"
        dmk2(29) = "4"
        hhai(29) = 6905
        dmk(30) = "514"
        dmk2(30) = "4"
        ' hhai does not follow the count. Here a count of 4 sits with 21357, while the count-12
        ' entry at slot 1 has 2463, so hhai cannot be derived from dmk2.
        hhai(30) = 21357
        dmk(31) = "124"
        dmk2(31) = "4"
        hhai(31) = 3415
        dmk(32) = "145"
        dmk2(32) = "4"
        hhai(32) = 4260
        dmk(33) = "154"
        dmk2(33) = "4"
        hhai(33) = 9952
        dmk(34) = "512"
        dmk2(34) = "4"
        hhai(34) = 7222
        dmk(35) = "364"
        dmk2(35) = "3"
        hhai(35) = 12763
        dmk(36) = "524"
        dmk2(36) = "3"
        hhai(36) = 14586
        dmk(37) = "316"
        dmk2(37) = "3"
        hhai(37) = 8683
        dmk(38) = "432"
        dmk2(38) = "3"
        hhai(38) = 12750
        dmk(39) = "516"
        dmk2(39) = "3"
        hhai(39) = 23326
        dmk(40) = "163"
        dmk2(40) = "2"
        hhai(40) = 5220

        ' Runs only after all 40 codes are set. sdmk gets the same strings, and reordering sdmk
        ' later does not move entries in dmk, dmk2 or hhai.
        For i = 1 To 40
            ' dmk already holds strings, so ToString yields the same text. The bound 40 must match
            ' the last slot filled above, or any slot added past it never reaches sdmk.
            sdmk(i) = dmk(i).ToString

        Next

    End Sub

    ''' <summary>
    ''' Same layout as r3521. Counts run from 10 down to 2.
    ''' </summary>
    Public Sub r3524()

        ' kazz changes with each preset (316 in r3521, 210 here, 49 in r3526), so code that reads
        ' it after a switch sees only the preset loaded last.
        kazz = 210
        aa(1) = 20
        aa(2) = 25
        aa(3) = 31
        aa(4) = 8
        aa(5) = 13
        aa(6) = 1
        ' Slots 1 and 2 tie at a count of 10, so "235" ranks ahead of "325" only by position. Code
        ' that takes slot 1 as the top entry gets "235".
        dmk(1) = "235"
        dmk2(1) = "10"
        hhai(1) = 1749
        dmk(2) = "325"
        dmk2(2) = "10"
        hhai(2) = 1800
        dmk(3) = "135"
        dmk2(3) = "8"
        hhai(3) = 3933
        dmk(4) = "352"
        dmk2(4) = "8"
        hhai(4) = 2672
        dmk(5) = "324"
        dmk2(5) = "7"
        hhai(5) = 1964
        dmk(6) = "253"
        dmk2(6) = "7"
        hhai(6) = 2741
        dmk(7) = "315"
        dmk2(7) = "7"
        hhai(7) = 3952
        dmk(8) = "125"
        dmk2(8) = "6"
        hhai(8) = 6068
        dmk(9) = "234"
        dmk2(9) = "6"
        hhai(9) = 2885
        dmk(10) = "213"
        dmk2(10) = "5"
        hhai(10) = 2998
        dmk(11) = "123"
        dmk2(11) = "4"
        hhai(11) = 2907
        dmk(12) = "314"
        dmk2(12) = "4"
        hhai(12) = 3760
        dmk(13) = "215"
        dmk2(13) = "4"
        hhai(13) = 8600
        dmk(14) = "132"
        dmk2(14) = "4"
        hhai(14) = 2782
        dmk(15) = "124"
        dmk2(15) = "4"
        hhai(15) = 5812
        dmk(16) = "345"
        dmk2(16) = "4"
        hhai(16) = 7300
        dmk(17) = "346"
        dmk2(17) = "4"
        hhai(17) = 7637
        dmk(18) = "251"
        dmk2(18) = "4"
        hhai(18) = 4607
        dmk(19) = "512"
        dmk2(19) = "4"
        hhai(19) = 12757
        dmk(20) = "532"
        dmk2(20) = "4"
        hhai(20) = 4707
        dmk(21) = "241"
        dmk2(21) = "3"
        hhai(21) = 16183
        dmk(22) = "245"
        dmk2(22) = "3"
        hhai(22) = 3413
        dmk(23) = "142"
        dmk2(23) = "3"
        hhai(23) = 2816
        dmk(24) = "354"
        dmk2(24) = "3"
        hhai(24) = 3526
        dmk(25) = "356"
        dmk2(25) = "3"
        hhai(25) = 3330
        dmk(26) = "431"
        dmk2(26) = "3"
        ' Large hhai values appear anywhere in the count order: 33953 here at count 3 and 33750 at
        ' slot 37 with count 2, against 1749 at slot 1.
        hhai(26) = 33953
        dmk(27) = "231"
        dmk2(27) = "3"
        hhai(27) = 2946
        dmk(28) = "523"
        dmk2(28) = "3"
        hhai(28) = 3573
        dmk(29) = "341"
        dmk2(29) = "3"
        hhai(29) = 2513
        dmk(30) = "236"
        dmk2(30) = "2"
        hhai(30) = 4930
        dmk(31) = "134"
        dmk2(31) = "2"
        hhai(31) = 1710
        dmk(32) = "145"
        dmk2(32) = "2"
        hhai(32) = 11915
        dmk(33) = "413"
        dmk2(33) = "2"
        hhai(33) = 12995
        dmk(34) = "421"
        dmk2(34) = "2"
        hhai(34) = 11465
        dmk(35) = "154"
        dmk2(35) = "2"
        hhai(35) = 3775
        dmk(36) = "432"
        dmk2(36) = "2"
        hhai(36) = 5755
        dmk(37) = "436"
        dmk2(37) = "2"
        hhai(37) = 33750
        dmk(38) = "126"
        dmk2(38) = "2"
        hhai(38) = 5370
        dmk(39) = "513"
        dmk2(39) = "2"
        hhai(39) = 4610
        dmk(40) = "254"
        dmk2(40) = "2"
        hhai(40) = 5660

        ' This is the same copy step as in r3521. It runs after slot 40 is set, so sdmk receives
        ' this preset's codes in the order listed above.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString

        Next

    End Sub

    ''' <summary>
    ''' Same layout as r3521. Counts run from 3 down to 0.
    ''' </summary>
    Public Sub r3526()

        ' kazz here is 49, while the 40 counts below add up to 48. kazz is set on its own and is
        ' not kept equal to their total.
        kazz = 49
        aa(1) = 24
        aa(2) = 18
        aa(3) = 31
        aa(4) = 10
        aa(5) = 6
        aa(6) = 10
        ' With only counts of 3, 2, 1 and 0, most entries tie. Position within each tie group is
        ' the only order the code keeps.
        dmk(1) = "235"
        dmk2(1) = "3"
        hhai(1) = 3023
        dmk(2) = "356"
        dmk2(2) = "3"
        hhai(2) = 4960
        dmk(3) = "216"
        dmk2(3) = "2"
        hhai(3) = 19455
        dmk(4) = "125"
        dmk2(4) = "2"
        hhai(4) = 5930
        dmk(5) = "316"
        dmk2(5) = "2"
        hhai(5) = 3025
        dmk(6) = "324"
        dmk2(6) = "2"
        hhai(6) = 7195
        dmk(7) = "326"
        dmk2(7) = "2"
        hhai(7) = 2985
        dmk(8) = "154"
        dmk2(8) = "2"
        hhai(8) = 12695
        dmk(9) = "456"
        dmk2(9) = "2"
        hhai(9) = 12040
        dmk(10) = "632"
        dmk2(10) = "2"
        hhai(10) = 5875
        dmk(11) = "126"
        dmk2(11) = "1"
        hhai(11) = 22980
        dmk(12) = "132"
        dmk2(12) = "1"
        hhai(12) = 2510
        dmk(13) = "236"
        dmk2(13) = "1"
        hhai(13) = 2700
        dmk(14) = "243"
        dmk2(14) = "1"
        hhai(14) = 7810
        dmk(15) = "253"
        dmk2(15) = "1"
        hhai(15) = 5180
        dmk(16) = "265"
        dmk2(16) = "1"
        hhai(16) = 29090
        dmk(17) = "134"
        dmk2(17) = "1"
        hhai(17) = 17240
        dmk(18) = "136"
        dmk2(18) = "1"
        hhai(18) = 4300
        dmk(19) = "143"
        dmk2(19) = "1"
        hhai(19) = 8940
        dmk(20) = "341"
        dmk2(20) = "1"
        hhai(20) = 18340
        dmk(21) = "345"
        dmk2(21) = "1"
        hhai(21) = 10810
        dmk(22) = "346"
        dmk2(22) = "1"
        hhai(22) = 16560
        dmk(23) = "352"
        dmk2(23) = "1"
        hhai(23) = 4040
        dmk(24) = "354"
        dmk2(24) = "1"
        hhai(24) = 3430
        dmk(25) = "123"
        dmk2(25) = "1"
        hhai(25) = 2400
        dmk(26) = "416"
        dmk2(26) = "1"
        hhai(26) = 8250
        dmk(27) = "453"
        dmk2(27) = "1"
        hhai(27) = 7260
        dmk(28) = "156"
        dmk2(28) = "1"
        hhai(28) = 8140
        dmk(29) = "463"
        dmk2(29) = "1"
        ' hhai varies widely within one count: 67160 here and 89330 at slot 35 sit among count-1
        ' entries as low as 2070.
        hhai(29) = 67160
        dmk(30) = "513"
        dmk2(30) = "1"
        hhai(30) = 8470
        dmk(31) = "534"
        dmk2(31) = "1"
        hhai(31) = 2070
        dmk(32) = "536"
        dmk2(32) = "1"
        hhai(32) = 9800
        dmk(33) = "621"
        dmk2(33) = "1"
        hhai(33) = 15100
        dmk(34) = "163"
        dmk2(34) = "1"
        hhai(34) = 5680
        dmk(35) = "634"
        dmk2(35) = "1"
        hhai(35) = 89330
        dmk(36) = "635"
        dmk2(36) = "1"
        hhai(36) = 6190
        ' The last four combinations never occurred in this preset, and each pairs a count of 0
        ' with a gap of 0.
        dmk(37) = "261"
        dmk2(37) = "0"
        hhai(37) = 0
        dmk(38) = "263"
        dmk2(38) = "0"
        hhai(38) = 0
        dmk(39) = "264"
        dmk2(39) = "0"
        hhai(39) = 0
        dmk(40) = "142"
        dmk2(40) = "0"
        hhai(40) = 0
        ' The copy also covers the zero-count codes, so sdmk(37) to sdmk(40) hold "261", "263",
        ' "264" and "142" even though none of them has a count.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString

        Next
    End Sub

End Class
