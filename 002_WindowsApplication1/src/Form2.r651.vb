' Three subs each load one fixed data set into shared form fields: a single value into kazz, six
' values into aa(1) to aa(6), and 40 records spread across the parallel arrays dmk, dmk2 and hhai
' at indices 1 to 40, after which every dmk entry is copied as text into sdmk. The subs take no
' parameters and return nothing; they pass data only through these fields, so whichever sub ran
' last decides what the rest of the form reads. Every sub writes exactly the same index ranges, so
' each call fully replaces the previous set there, while index 0 of every array is never written.
' Each array must already hold at least 41 slots, and aa at least 7, before any sub runs, or the
' first out-of-range assignment throws.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the first data set; its records are listed so that dmk2 never increases from entry 1
    ''' to entry 40, falling from 7 to 1.
    ''' </summary>
    Sub r6512()
        ' kazz is assigned its own literal; it is not computed from the arrays filled below, so
        ' editing the records does not update it.
        kazz = 117 '117
        ' Only slots 1 to 6 are written, so aa is used 1-based and slot 0 keeps whatever it held
        ' before.
        aa(1) = 36
        aa(2) = 16
        aa(3) = 8
        aa(4) = 4
        aa(5) = 21
        aa(6) = 15

        ' Entry k of dmk, dmk2 and hhai forms one record, so moving a value in one column without
        ' the other two breaks the pairing; every dmk value in these sets is a three-digit number
        ' made of distinct digits from 1 to 6.
        dmk(1) = 162
        dmk2(1) = 7
        hhai(1) = 2798


        dmk(2) = 163
        dmk2(2) = 7
        hhai(2) = 3852


        dmk(3) = 516
        dmk2(3) = 7
        hhai(3) = 3425


        dmk(4) = 125
        dmk2(4) = 6
        hhai(4) = 3661


        dmk(5) = 216
        dmk2(5) = 4
        hhai(5) = 6620


        dmk(6) = 126
        dmk2(6) = 3
        hhai(6) = 2200


        dmk(7) = 264
        dmk2(7) = 3
        hhai(7) = 26086


        dmk(8) = 153
        dmk2(8) = 3
        hhai(8) = 3033


        dmk(9) = 526
        dmk2(9) = 3
        hhai(9) = 4166


        dmk(10) = 621
        dmk2(10) = 3
        hhai(10) = 3860


        dmk(11) = 165
        dmk2(11) = 2
        hhai(11) = 2030


        dmk(12) = 142
        dmk2(12) = 2
        hhai(12) = 3030


        dmk(13) = 236
        dmk2(13) = 2
        hhai(13) = 9310


        dmk(14) = 241
        dmk2(14) = 2
        hhai(14) = 7900


        dmk(15) = 246
        dmk2(15) = 2
        hhai(15) = 12435


        dmk(16) = 124
        dmk2(16) = 2
        hhai(16) = 2245


        dmk(17) = 315
        dmk2(17) = 2
        hhai(17) = 17225


        dmk(18) = 324
        dmk2(18) = 2
        hhai(18) = 15610


        dmk(19) = 365
        dmk2(19) = 2
        hhai(19) = 25625


        dmk(20) = 512
        dmk2(20) = 2
        hhai(20) = 2335


        dmk(21) = 513
        dmk2(21) = 2
        hhai(21) = 7105


        dmk(22) = 156
        dmk2(22) = 2
        hhai(22) = 1170


        dmk(23) = 135
        dmk2(23) = 2
        hhai(23) = 3640


        dmk(24) = 531
        dmk2(24) = 2
        hhai(24) = 30880


        dmk(25) = 562
        dmk2(25) = 2
        hhai(25) = 3360


        dmk(26) = 563
        dmk2(26) = 2
        hhai(26) = 7515


        dmk(27) = 613
        dmk2(27) = 2
        hhai(27) = 1820


        dmk(28) = 615
        dmk2(28) = 2
        hhai(28) = 1695


        dmk(29) = 136
        dmk2(29) = 2
        hhai(29) = 4560


        dmk(30) = 625
        dmk2(30) = 2
        hhai(30) = 7800


        dmk(31) = 651
        dmk2(31) = 2
        hhai(31) = 2110


        dmk(32) = 652
        dmk2(32) = 2
        hhai(32) = 1355


        ' From this record to the end of the set dmk2 is 1, the lowest value it takes in this sub.
        dmk(33) = 415
        dmk2(33) = 1
        hhai(33) = 17100


        dmk(34) = 425
        dmk2(34) = 1
        hhai(34) = 23810


        dmk(35) = 436
        dmk2(35) = 1
        hhai(35) = 32260


        dmk(36) = 452
        dmk2(36) = 1
        hhai(36) = 21450


        dmk(37) = 453
        dmk2(37) = 1
        hhai(37) = 24170


        dmk(38) = 154
        dmk2(38) = 1
        hhai(38) = 7030


        dmk(39) = 164
        dmk2(39) = 1
        hhai(39) = 5350


        dmk(40) = 514
        dmk2(40) = 1
        hhai(40) = 3750


        ' Runs only after all 40 dmk entries are set, so sdmk mirrors the final values, for
        ' example dmk(1) = 162 gives sdmk(1) = "162"; later changes to dmk reach sdmk only when a
        ' sub runs this loop again.
        For i = 1 To 40


            sdmk(i) = dmk(i).ToString

        Next


    End Sub
    ''' <summary>
    ''' Second data set with the same layout; here dmk2 runs from 8 down to 2 and never takes the
    ''' value 1, so the range of dmk2 differs from one set to another.
    ''' </summary>
    Sub r6513()
        ' A different value from the first set, assigned on its own like the others.
        kazz = 181 '181
        aa(1) = 36
        aa(2) = 4
        aa(3) = 14
        aa(4) = 5
        aa(5) = 13
        aa(6) = 27

        ' The same dmk value can sit at a different index with different partners in another set:
        ' 315 is entry 17 with dmk2 2 and hhai 17225 in r6512, but entry 1 here with dmk2 8 and
        ' hhai 5212, so a lookup has to use the arrays as this sub left them.
        dmk(1) = 315
        dmk2(1) = 8
        hhai(1) = 5212


        dmk(2) = 132
        dmk2(2) = 7
        hhai(2) = 4121


        dmk(3) = 123
        dmk2(3) = 7
        hhai(3) = 3365


        dmk(4) = 165
        dmk2(4) = 6
        hhai(4) = 2258


        dmk(5) = 152
        dmk2(5) = 6
        hhai(5) = 3506


        dmk(6) = 163
        dmk2(6) = 5
        hhai(6) = 3950


        dmk(7) = 153
        dmk2(7) = 5
        hhai(7) = 2000


        dmk(8) = 162
        dmk2(8) = 5
        hhai(8) = 4466


        dmk(9) = 612
        dmk2(9) = 5
        hhai(9) = 7568


        dmk(10) = 615
        dmk2(10) = 5
        hhai(10) = 3566

        dmk(11) = 651
        dmk2(11) = 5
        hhai(11) = 2212


        dmk(12) = 653
        dmk2(12) = 5
        hhai(12) = 5882


        dmk(13) = 451
        dmk2(13) = 4
        hhai(13) = 7595


        dmk(14) = 164
        dmk2(14) = 4
        hhai(14) = 3035


        dmk(15) = 613
        dmk2(15) = 4
        hhai(15) = 4240

        dmk(16) = 135
        dmk2(16) = 4
        hhai(16) = 3422


        dmk(17) = 625
        dmk2(17) = 4
        hhai(17) = 7515


        dmk(18) = 156
        dmk2(18) = 4
        hhai(18) = 2885


        dmk(19) = 316
        dmk2(19) = 4
        hhai(19) = 3312


        dmk(20) = 146
        dmk2(20) = 3
        hhai(20) = 3830


        dmk(21) = 516
        dmk2(21) = 3
        hhai(21) = 1850


        dmk(22) = 561
        dmk2(22) = 3
        hhai(22) = 3136

        dmk(23) = 641
        dmk2(23) = 3
        hhai(23) = 20610


        dmk(24) = 645
        dmk2(24) = 3
        hhai(24) = 17640


        dmk(25) = 563
        dmk2(25) = 3
        hhai(25) = 3540


        dmk(26) = 652
        dmk2(26) = 3
        hhai(26) = 4653


        dmk(27) = 365
        dmk2(27) = 3
        hhai(27) = 4686


        dmk(28) = 654
        dmk2(28) = 3
        hhai(28) = 8736

        dmk(29) = 256
        dmk2(29) = 2
        hhai(29) = 8950

        dmk(30) = 314
        dmk2(30) = 2
        hhai(30) = 8960


        dmk(31) = 564
        dmk2(31) = 2
        hhai(31) = 4240


        dmk(32) = 154
        dmk2(32) = 2
        hhai(32) = 5760


        dmk(33) = 125
        dmk2(33) = 2
        hhai(33) = 3805


        dmk(34) = 351
        dmk2(34) = 2
        hhai(34) = 5040


        dmk(35) = 623
        dmk2(35) = 2
        hhai(35) = 20425


        dmk(36) = 362
        dmk2(36) = 2
        hhai(36) = 14675


        dmk(37) = 631
        dmk2(37) = 2
        hhai(37) = 10635


        dmk(38) = 134
        dmk2(38) = 2
        hhai(38) = 3355


        dmk(39) = 216
        dmk2(39) = 2
        hhai(39) = 6525


        dmk(40) = 514
        dmk2(40) = 2
        hhai(40) = 4915


        ' Must stay the last step so that sdmk reflects this set rather than the one loaded before
        ' it.
        For i = 1 To 40


            sdmk(i) = dmk(i).ToString

        Next

    End Sub
    ''' <summary>
    ''' Third data set with the same layout; dmk2 falls from 5 to 1 across the 40 records.
    ''' </summary>
    Sub r6514()
        ' The smallest kazz of the three sets, again a fixed literal not tied to the record count.
        kazz = 97 '97
        aa(1) = 30
        aa(2) = 7
        aa(3) = 4
        aa(4) = 11
        aa(5) = 21
        aa(6) = 27

        ' hhai does not follow the record order, which tracks dmk2 only: in this set it ranges
        ' from 805 at entry 21 up to 43850 at entry 31.
        dmk(1) = 516
        dmk2(1) = 5
        hhai(1) = 5608

        dmk(2) = 615
        dmk2(2) = 5
        hhai(2) = 2424

        dmk(3) = 654
        dmk2(3) = 4
        hhai(3) = 3057

        dmk(4) = 152
        dmk2(4) = 3
        hhai(4) = 2710

        dmk(5) = 536
        dmk2(5) = 3
        hhai(5) = 7653

        dmk(6) = 561
        dmk2(6) = 3
        hhai(6) = 2116


        dmk(7) = 163
        dmk2(7) = 3
        hhai(7) = 6603


        dmk(8) = 643
        dmk2(8) = 3
        hhai(8) = 5966


        dmk(9) = 164
        dmk2(9) = 3
        hhai(9) = 1623


        dmk(10) = 315
        dmk2(10) = 2
        hhai(10) = 4085

        dmk(11) = 416
        dmk2(11) = 2
        hhai(11) = 5865


        dmk(12) = 451
        dmk2(12) = 2
        hhai(12) = 5380


        dmk(13) = 512
        dmk2(13) = 2
        hhai(13) = 2930


        dmk(14) = 146
        dmk2(14) = 2
        hhai(14) = 3695

        dmk(15) = 134
        dmk2(15) = 2
        hhai(15) = 1980


        dmk(16) = 546
        dmk2(16) = 2
        hhai(16) = 4920


        dmk(17) = 136
        dmk2(17) = 2
        hhai(17) = 5125


        dmk(18) = 612
        dmk2(18) = 2
        hhai(18) = 1960


        dmk(19) = 142
        dmk2(19) = 2
        hhai(19) = 18285


        dmk(20) = 631
        dmk2(20) = 2
        hhai(20) = 2045


        dmk(21) = 165
        dmk2(21) = 2
        hhai(21) = 805


        dmk(22) = 645
        dmk2(22) = 2
        hhai(22) = 5545


        dmk(23) = 653
        dmk2(23) = 2
        hhai(23) = 1635


        dmk(24) = 216
        dmk2(24) = 2
        hhai(24) = 3425


        ' From here on dmk2 is 1 for the remaining sixteen records of this set.
        dmk(25) = 145
        dmk2(25) = 1
        hhai(25) = 4640


        dmk(26) = 325
        dmk2(26) = 1
        hhai(26) = 6830


        dmk(27) = 361
        dmk2(27) = 1
        hhai(27) = 14370


        dmk(28) = 413
        dmk2(28) = 1
        hhai(28) = 19110


        dmk(29) = 132
        dmk2(29) = 1
        hhai(29) = 2250

        dmk(30) = 426
        dmk2(30) = 1
        hhai(30) = 11570


        dmk(31) = 432
        dmk2(31) = 1
        hhai(31) = 43850


        dmk(32) = 124
        dmk2(32) = 1
        hhai(32) = 5730


        dmk(33) = 452
        dmk2(33) = 1
        hhai(33) = 17890


        dmk(34) = 453
        dmk2(34) = 1
        hhai(34) = 16170


        dmk(35) = 456
        dmk2(35) = 1
        hhai(35) = 3340


        dmk(36) = 461
        dmk2(36) = 1
        hhai(36) = 2740


        dmk(37) = 153
        dmk2(37) = 1
        hhai(37) = 1980


        dmk(38) = 514
        dmk2(38) = 1
        hhai(38) = 6260


        dmk(39) = 156
        dmk2(39) = 1
        hhai(39) = 900


        dmk(40) = 526
        dmk2(40) = 1
        hhai(40) = 8090


        ' Same copy as in the other subs, and likewise it has to come after the last dmk
        ' assignment so sdmk(1) becomes "516" for this set.
        For i = 1 To 40


            sdmk(i) = dmk(i).ToString

        Next

    End Sub
End Class
