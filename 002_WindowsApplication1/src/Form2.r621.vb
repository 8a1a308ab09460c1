Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one fixed survey set into the shared fields. Every call overwrites kazz, aa(1) to
    ''' aa(6) and slots 1 to 40 of dmk, dmk2, hhai and sdmk, so switching sets leaves nothing of the
    ''' previous set in those slots. The arrays must already be allocated with upper bounds of at
    ''' least 6 for aa and 40 for the others. Otherwise the first store throws a
    ''' NullReferenceException or an IndexOutOfRangeException.
    ''' </summary>
    Public Sub r6213()
        ' 84BDVY
        ' So luong giay chung
        '  ten de so...
        ' Dien giai vu viec
        'rlp: ruong lua phang, rtt: ruong tru thuan, rom: +ruong hai vu, hlp: hoa mau, btw:bai tha
        '---------------------------------------------
        kazz = 241 '6a
        ' The six aa values are separate counts, not a split of kazz. Here they add up to 100
        ' against a kazz of 241.
        aa(1) = 37 'rlp
        aa(2) = 25 'rtt
        aa(3) = 7 'rom
        aa(4) = 7 'hlp
        aa(5) = 2 'btr
        aa(6) = 22 'tair

        '     Madat        loai     dientich(m3)     tongsogiay                                                                         
        dmk(1) = 126 & "" 'partern 1, lua cheap 1:1
        ' dmk2 is a String array, so this count is stored as the text "19". The implicit
        ' Integer-to-String assignment compiles only with Option Strict Off. The forty dmk2 counts
        ' in this set add up to 196, not to kazz (241).
        dmk2(1) = 19
        hhai(1) = 1288
        ' Rows are listed in non-increasing order of dmk2 (19, 13, 13, 10 ...), and each code
        ' appears only once in the set.
        dmk(2) = 123 & "" 'partern 30 lua 1:1
        dmk2(2) = 13
        hhai(2) = 1930
        dmk(3) = 261 & "" 'partern 2 lua cheap 0.5:1
        dmk2(3) = 13
        hhai(3) = 2032
        dmk(4) = 213 & "" 'partern 9, lua cheap 1:1
        dmk2(4) = 10
        hhai(4) = 3526
        dmk(5) = 162 & "" 'partern 6 lua cheap 0.5:1
        dmk2(5) = 10
        hhai(5) = 1508
        dmk(6) = 621 & "" 'partern 3 lua cheap 2:1
        dmk2(6) = 10
        hhai(6) = 1929
        dmk(7) = 612 & "" 'partern 33 lua cheap 2:1
        dmk2(7) = 8
        hhai(7) = 1881
        dmk(8) = 263 & "" 'partern 5 lua cheap 0.75:1
        dmk2(8) = 8
        hhai(8) = 4383
        dmk(9) = 163 & "" 'partern 7 lua cheap 1.75:1
        dmk2(9) = 7
        hhai(9) = 3371
        dmk(10) = 216 & "" 'partern 16 lua cheap 1:1
        dmk2(10) = 6
        hhai(10) = 2341
        dmk(11) = 124 & "" 'partern 26 lua 0.75:1
        dmk2(11) = 5
        hhai(11) = 2546
        dmk(12) = 132 & "" 'partern 26 lua 0.5:1
        dmk2(12) = 5
        hhai(12) = 2352
        dmk(13) = 632 & "" 'partern 17 lua cheap 3:1
        dmk2(13) = 5
        hhai(13) = 10064
        dmk(14) = 362 & "" 'partern 13 lua cheap 1.5:1
        dmk2(14) = 4
        hhai(14) = 7647
        dmk(15) = 164 & "" 'partern 8 lua cheap 1.25:1
        dmk2(15) = 4
        hhai(15) = 3172
        dmk(16) = 615 & "" 'partern 38 lua cheap 1.25:1
        dmk2(16) = 4
        hhai(16) = 5697
        dmk(17) = 253 & "" 'partern 12 lua cheap 1:3
        dmk2(17) = 4
        hhai(17) = 34697
        dmk(18) = 314 & "" 'partern 8 lua cheap 0.25:1
        dmk2(18) = 4
        hhai(18) = 12895
        dmk(19) = 641 & "" 'partern 10 lua cheap 4:1
        dmk2(19) = 4
        hhai(19) = 16917
        dmk(20) = 326 & "" 'partern 20 lua cheap 0.5:1
        dmk2(20) = 3
        hhai(20) = 7416
        dmk(21) = 231 & "" 'partern 25 lua cheap 3:1
        dmk2(21) = 3
        hhai(21) = 4170
        dmk(22) = 416 & "" 'partern 23 lua cheap 1.5:1
        dmk2(22) = 3
        hhai(22) = 9926
        dmk(23) = 436 & "" 'partern 18 lua cheap 1.5:3
        dmk2(23) = 3
        hhai(23) = 24340
        dmk(24) = 236 & "" 'partern 15 lua cheap 0.5:2
        dmk2(24) = 3
        hhai(24) = 6136
        dmk(25) = 614 & "" 'partern 5 lua cheap 2.5:1
        dmk2(25) = 3
        hhai(25) = 4476
        dmk(26) = 142 & "" 'partern 3 lua cheap 2:6
        dmk2(26) = 3
        hhai(26) = 12400
        dmk(27) = 146 & "" 'partern 10 lua cheap 1.5:3.5
        dmk2(27) = 3
        hhai(27) = 15280
        dmk(28) = 623 & "" 'partern 54 lua phang
        dmk2(28) = 3
        hhai(28) = 3743
        dmk(29) = 154 & "" 'partern 15 lua cheap 2.5:2.5
        dmk2(29) = 3
        hhai(29) = 13886
        dmk(30) = 134 & "" 'partern 5 lua cheap 2.5:5
        dmk2(30) = 3
        hhai(30) = 2460
        dmk(31) = 152 & "" 'partern 40 lua cheap 1:2 ....sau vao 8 thang thua
        dmk2(31) = 2
        hhai(31) = 7700
        dmk(32) = 426 & "" 'partern 38 lua cheap 1:1.5
        dmk2(32) = 2
        hhai(32) = 2460
        dmk(33) = 246 & "" 'partern 38 lua cheap 1:1.5
        dmk2(33) = 2
        hhai(33) = 2965
        dmk(34) = 462 & "" 'partern 37 lua cheap 1:2.5
        dmk2(34) = 2
        hhai(34) = 21550
        dmk(35) = 463 & "" 'partern 35 lua cheap 1:3
        dmk2(35) = 2
        hhai(35) = 11365
        dmk(36) = 165 & "" 'partern 6 lua cheap 2:1
        dmk2(36) = 2
        hhai(36) = 3705
        dmk(37) = 613 & "" 'partern 5 lua cheap 1.75:1
        dmk2(37) = 2
        hhai(37) = 5795
        dmk(38) = 256 & "" 'partern 5TH 1:5
        dmk2(38) = 2
        hhai(38) = 6825
        dmk(39) = 125 & "" 'partern 2TH 2:5
        dmk2(39) = 2
        hhai(39) = 5995
        dmk(40) = 215 & "" 'partern 5TH 1:5
        dmk2(40) = 2
        hhai(40) = 4110
        ' Runs only after all forty dmk entries are set, so sdmk mirrors dmk for slots 1 to 40;
        ' slot 0 of either array is never written here. If an entry were left unset, ToString on
        ' it would throw a NullReferenceException.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout and overwrite rule as r6213, with another set. Its rows also run in
    ''' non-increasing order of dmk2, from 21 down to 4, and the six aa values add up to 100 against
    ''' a kazz of 398.
    ''' </summary>
    Public Sub r6214()
        ' 84BDVY
        ' So luong giay chung
        '  ten de so...
        ' Dien giai vu viec
        'rlp: ruong lua phang, rtt: ruong tru thuan, rom: +ruong hai vu, hlp: hoa mau, btw:bai tha
        '---------------------------------------------
        kazz = 398 '6a
        aa(1) = 33 'rlp
        aa(2) = 24 'rtt
        aa(3) = 5 'rom
        aa(4) = 11 'hlp
        aa(5) = 3 'btr
        aa(6) = 24 'tair

        '     Madat        loai     dientich(m3)     tongsogiay                                                                         
        dmk(1) = 126 & "" 'partern 1, lua cheap 1:1
        dmk2(1) = 21
        hhai(1) = 1201
        dmk(2) = 162 & "" 'partern 6 lua cheap 0.5:1
        dmk2(2) = 20
        hhai(2) = 1446
        dmk(3) = 612 & "" 'partern 33 lua cheap 2:1
        dmk2(3) = 18
        hhai(3) = 2696
        dmk(4) = 216 & "" 'partern 16 lua cheap 1:1
        dmk2(4) = 17
        hhai(4) = 2038
        dmk(5) = 164 & "" 'partern 8 lua cheap 1.25:1
        dmk2(5) = 13
        hhai(5) = 3124
        dmk(6) = 214 & "" 'partern 8 lua cheap 0.25:1
        dmk2(6) = 13
        hhai(6) = 4813
        dmk(7) = 124 & "" 'partern 26 lua 0.75:1
        dmk2(7) = 12
        hhai(7) = 3278
        dmk(8) = 621 & "" 'partern 3 lua cheap 2:1
        dmk2(8) = 12
        hhai(8) = 2015
        dmk(9) = 261 & "" 'partern 2 lua cheap 0.5:1
        dmk2(9) = 11
        hhai(9) = 3850
        dmk(10) = 614 & "" 'partern 5 lua cheap 2.5:1
        dmk2(10) = 9
        hhai(10) = 6400
        dmk(11) = 125 & "" 'partern 2TH 2:5
        dmk2(11) = 9
        hhai(11) = 4925
        dmk(12) = 624 & "" 'partern 39 lua cheap 2.5:2.5
        dmk2(12) = 9
        hhai(12) = 4458
        dmk(13) = 123 & "" 'partern 30 lua 1:1
        dmk2(13) = 8
        hhai(13) = 3055
        dmk(14) = 264 & "" 'partern 3 lua cheap 3.5:2.5
        dmk2(14) = 8
        hhai(14) = 6092
        dmk(15) = 146 & "" 'partern 10 lua cheap 1.5:3.5
        dmk2(15) = 8
        hhai(15) = 3893
        dmk(16) = 625 & "" 'partern 32 lua cheap 2:3
        dmk2(16) = 8
        hhai(16) = 11467
        dmk(17) = 461 & "" 'partern 30Th 2:1
        dmk2(17) = 7
        hhai(17) = 5302
        dmk(18) = 142 & "" 'partern 3 lua cheap 2:6
        dmk2(18) = 7
        hhai(18) = 4518
        dmk(19) = 246 & "" 'partern 38 lua cheap 1:1.5
        dmk2(19) = 7
        hhai(19) = 6270
        dmk(20) = 213 & "" 'partern 9, lua cheap 1:1
        dmk2(20) = 6
        hhai(20) = 3908
        dmk(21) = 623 & "" 'partern 54 lua phang
        dmk2(21) = 6
        hhai(21) = 3650
        dmk(22) = 132 & "" 'partern 26 lua 0.5:1
        dmk2(22) = 6
        hhai(22) = 10543
        dmk(23) = 416 & "" 'partern 23 lua cheap 1.5:1
        dmk2(23) = 6
        hhai(23) = 9883
        dmk(24) = 231 & "" 'partern 25 lua cheap 3:1
        dmk2(24) = 5
        hhai(24) = 11042
        dmk(25) = 241 & "" 'partern 3 lua cheap 4:1
        dmk2(25) = 5
        hhai(25) = 6762
        dmk(26) = 136 & "" 'partern 13 lua cheap 1:1
        dmk2(26) = 5
        hhai(26) = 9204
        dmk(27) = 615 & "" 'partern 38 lua cheap 1.25:1
        dmk2(27) = 5
        hhai(27) = 4922
        dmk(28) = 421 & "" 'partern 34Th 2:2
        dmk2(28) = 4
        hhai(28) = 8462
        dmk(29) = 426 & "" 'partern 38 lua cheap 1:1.5
        dmk2(29) = 4
        hhai(29) = 4780
        dmk(30) = 143 & "" 'partern 9 lua cheap 1:5
        dmk2(30) = 4
        hhai(30) = 4357
        dmk(31) = 145 & "" 'partern 10 lua cheap 1.5:3.5
        dmk2(31) = 4
        hhai(31) = 5450
        dmk(32) = 613 & "" 'partern 5 lua cheap 1.75:1
        dmk2(32) = 4
        hhai(32) = 2662
        dmk(33) = 134 & "" 'partern 5 lua cheap 2.5:5
        dmk2(33) = 4
        hhai(33) = 5175
        dmk(34) = 263 & "" 'partern 5 lua cheap 0.75:1
        dmk2(34) = 4
        hhai(34) = 3245
        dmk(35) = 234 & "" 'partern 20 lua cheap 0.5:2.5
        dmk2(35) = 4
        hhai(35) = 6220
        dmk(36) = 265 & "" 'partern 32 lua cheap 1:2.5
        dmk2(36) = 4
        hhai(36) = 3737
        dmk(37) = 312 & "" 'partern 8 lua cheap 2.5:1
        dmk2(37) = 4
        hhai(37) = 9810
        dmk(38) = 236 & "" 'partern 15 lua cheap 0.5:2
        dmk2(38) = 4
        hhai(38) = 4677
        dmk(39) = 642 & "" 'partern 13 lua cheap 4:2
        dmk2(39) = 4
        hhai(39) = 4675
        dmk(40) = 651 & "" 'partern 13 lua cheap 4:2
        dmk2(40) = 4
        hhai(40) = 17730
        ' Same mirroring step as in r6213. It must stay after the last dmk assignment.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Same layout and overwrite rule as r6213. Here dmk2 runs from 19 down to 2, each code appears
    ''' once, and the six aa values add up to 107 rather than 100.
    ''' </summary>
    Public Sub r6215()
        ' 84BDVY
        ' So luong giay chung
        '  ten de so...
        ' Dien giai vu viec
        'rlp: ruong lua phang, rtt: ruong tru thuan, rom: +ruong hai vu, hlp: hoa mau, btw:bai tha
        '---------------------------------------------
        kazz = 262 '6a
        aa(1) = 32 'rlp
        aa(2) = 24 'rtt
        aa(3) = 7 'rom
        aa(4) = 6 'hlp
        aa(5) = 8 'btr
        aa(6) = 22 'tair

        '     Madat        loai     dientich(m3)     tongsogiay                                                                         
        dmk(1) = 126 & "" 'partern 1, lua cheap 1:1
        dmk2(1) = 19
        hhai(1) = 1292
        dmk(2) = 216 & "" 'partern 16 lua cheap 1:1
        dmk2(2) = 11
        hhai(2) = 2339
        dmk(3) = 621 & "" 'partern 3 lua cheap 2:1
        dmk2(3) = 11
        hhai(3) = 2589
        dmk(4) = 163 & "" 'partern 7 lua cheap 1.75:1
        dmk2(4) = 9
        hhai(4) = 4742
        dmk(5) = 162 & "" 'partern 6 lua cheap 0.5:1
        dmk2(5) = 8
        hhai(5) = 2346
        dmk(6) = 316 & "" 'partern 10 lua cheap 0.25:0.5
        dmk2(6) = 7
        hhai(6) = 15070
        dmk(7) = 625 & "" 'partern 32 lua cheap 2:3
        dmk2(7) = 7
        hhai(7) = 3970
        dmk(8) = 214 & "" 'partern 8 lua cheap 0.25:1
        dmk2(8) = 6
        hhai(8) = 6028
        dmk(9) = 124 & "" 'partern 26 lua 0.75:1
        dmk2(9) = 6
        hhai(9) = 1908
        dmk(10) = 261 & "" 'partern 2 lua cheap 0.5:1
        dmk2(10) = 6
        hhai(10) = 2140
        dmk(11) = 265 & "" 'partern 32 lua cheap 1:2.5
        dmk2(11) = 5
        hhai(11) = 2002
        dmk(12) = 154 & "" 'partern 15 lua cheap 2.5:2.5
        dmk2(12) = 5
        hhai(12) = 4630
        dmk(13) = 512 & "" 'partern 34 lua cheap 3:1
        dmk2(13) = 5
        hhai(13) = 8368
        dmk(14) = 612 & "" 'partern 33 lua cheap 2:1
        dmk2(14) = 5
        hhai(14) = 8162
        dmk(15) = 613 & "" 'partern 5 lua cheap 1.75:1
        dmk2(15) = 5
        hhai(15) = 4304
        dmk(16) = 615 & "" 'partern 38 lua cheap 1.25:1
        dmk2(16) = 5
        hhai(16) = 2674
        dmk(17) = 132 & "" 'partern 26 lua 0.5:1
        dmk2(17) = 5
        hhai(17) = 3354
        dmk(18) = 264 & "" 'partern 3 lua cheap 3.5:2.5
        dmk2(18) = 5
        hhai(18) = 9496
        dmk(19) = 241 & "" 'partern 3 lua cheap 4:1
        dmk2(19) = 4
        hhai(19) = 5597
        dmk(20) = 251 & "" 'partern 12 lua cheap 2.5:1
        dmk2(20) = 4
        hhai(20) = 7970
        dmk(21) = 152 & "" 'partern 40 lua cheap 1:2
        dmk2(21) = 4
        hhai(21) = 4772
        dmk(22) = 165 & "" 'partern 6 lua cheap 2:1
        dmk2(22) = 4
        hhai(22) = 1555
        dmk(23) = 213 & "" 'partern 9, lua cheap 1:1
        dmk2(23) = 3
        hhai(23) = 4720
        dmk(24) = 123 & "" 'partern 30 lua 1:1
        dmk2(24) = 3
        hhai(24) = 3626
        dmk(25) = 156 & "" 'partern 40 lua cheap 1:6
        dmk2(25) = 3
        hhai(25) = 5603
        dmk(26) = 135 & "" 'partern 7 lua cheap 1.75:4
        dmk2(26) = 3
        hhai(26) = 10070
        dmk(27) = 526 & "" 'partern 40Th 1:6
        dmk2(27) = 3
        hhai(27) = 7160
        dmk(28) = 562 & "" 'partern 38OVT 1.5:6
        dmk2(28) = 3
        hhai(28) = 5436
        dmk(29) = 245 & "" 'partern 12 lua cheap 2.5:1
        dmk2(29) = 3
        hhai(29) = 4566
        dmk(30) = 125 & "" 'partern 2TH 2:5
        dmk2(30) = 3
        hhai(30) = 3690
        dmk(31) = 614 & "" 'partern 5 lua cheap 2.5:1
        dmk2(31) = 3
        hhai(31) = 4453
        dmk(32) = 254 & "" 'partern 34Th 2:1
        dmk2(32) = 3
        hhai(32) = 10883
        dmk(33) = 153 & "" 'partern 12 lua cheap 2.5:1
        dmk2(33) = 3
        hhai(33) = 8926
        dmk(34) = 624 & "" 'partern 39 lua cheap 2.5:2.5
        dmk2(34) = 3
        hhai(34) = 4033
        dmk(35) = 263 & "" 'partern 5 lua cheap 0.75:1
        dmk2(35) = 3
        hhai(35) = 2333
        dmk(36) = 631 & "" 'partern 32 lua cheap 2:3
        dmk2(36) = 3
        hhai(36) = 8873
        dmk(37) = 632 & "" 'partern 40 lua cheap 1:6
        dmk2(37) = 3
        hhai(37) = 9590
        dmk(38) = 642 & "" 'partern 13 lua cheap 4:2
        dmk2(38) = 3
        hhai(38) = 5730
        dmk(39) = 651 & "" 'partern 13 lua cheap 4:2
        dmk2(39) = 3
        hhai(39) = 10716
        dmk(40) = 534 & "" 'partern 54
        dmk2(40) = 2
        hhai(40) = 27855
        ' Same mirroring step as in r6213. It must stay after the last dmk assignment.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

End Class
