' Loads one of three fixed data sets into fields shared across the form. Each sub fills the same
' slots, so whichever ran last decides what other code reads. Every sub sets kazz and six aa
' entries, then forty parallel rows of dmk, dmk2 and hhai at indices 1 to 40, and finally copies
' dmk into sdmk. Index 0 and anything past 40 are never written, so values held there survive a
' switch between sets. Within each set, dmk2 never rises from row 1 to row 40, so row 1 holds the
' largest dmk2.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' First data set. Row n across dmk, dmk2 and hhai forms one record, so the three arrays must
    ''' stay aligned. Adding or removing a row means shifting all three together and keeping the
    ''' count equal to the loop bound of 40 below.
    ''' </summary>
    Sub r5132()
        kazz = 556
        ' Only aa(1) to aa(6) are written; in this set they add to 100 (47+11+14+4+21+3).
        aa(1) = 47 : aa(2) = 11 : aa(3) = 14 : aa(4) = 4
        aa(5) = 21 : aa(6) = 3
        ' dmk and dmk2 are assigned text while hhai is assigned a number. Each dmk value is three
        ' distinct digits from 1 to 6. dmk2 is numeric text that falls or holds from 31 at row 1
        ' to 4 at row 40. Keep that order when editing, and note that a string comparison of dmk2
        ' would rank "9" above "31".
        dmk(1) = "123" : dmk2(1) = "31" : hhai(1) = 2422
        dmk(2) = "135" : dmk2(2) = "29" : hhai(2) = 1270
        dmk(3) = "153" : dmk2(3) = "28" : hhai(3) = 1528
        dmk(4) = "125" : dmk2(4) = "25" : hhai(4) = 1630
        dmk(5) = "152" : dmk2(5) = "21" : hhai(5) = 2064
        dmk(6) = "132" : dmk2(6) = "19" : hhai(6) = 3231
        dmk(7) = "154" : dmk2(7) = "18" : hhai(7) = 2912
        dmk(8) = "351" : dmk2(8) = "15" : hhai(8) = 3039
        dmk(9) = "513" : dmk2(9) = "14" : hhai(9) = 1787
        dmk(10) = "213" : dmk2(10) = "13" : hhai(10) = 4936
        dmk(11) = "215" : dmk2(11) = "13" : hhai(11) = 5750
        dmk(12) = "531" : dmk2(12) = "13" : hhai(12) = 4234
        dmk(13) = "165" : dmk2(13) = "12" : hhai(13) = 6060
        dmk(14) = "156" : dmk2(14) = "11" : hhai(14) = 4604
        dmk(15) = "516" : dmk2(15) = "11" : hhai(15) = 4305
        dmk(16) = "521" : dmk2(16) = "11" : hhai(16) = 4107
        dmk(17) = "512" : dmk2(17) = "11" : hhai(17) = 1439
        dmk(18) = "514" : dmk2(18) = "10" : hhai(18) = 4125
        dmk(19) = "145" : dmk2(19) = "10" : hhai(19) = 3295
        dmk(20) = "134" : dmk2(20) = "9" : hhai(20) = 2168
        dmk(21) = "312" : dmk2(21) = "8" : hhai(21) = 4603
        dmk(22) = "315" : dmk2(22) = "8" : hhai(22) = 2762
        dmk(23) = "251" : dmk2(23) = "8" : hhai(23) = 5856
        dmk(24) = "164" : dmk2(24) = "7" : hhai(24) = 11760
        dmk(25) = "136" : dmk2(25) = "7" : hhai(25) = 4672
        dmk(26) = "126" : dmk2(26) = "7" : hhai(26) = 10300
        dmk(27) = "523" : dmk2(27) = "7" : hhai(27) = 11221
        dmk(28) = "314" : dmk2(28) = "7" : hhai(28) = 6631
        dmk(29) = "124" : dmk2(29) = "6" : hhai(29) = 2080
        dmk(30) = "352" : dmk2(30) = "6" : hhai(30) = 6390
        dmk(31) = "142" : dmk2(31) = "6" : hhai(31) = 6146
        dmk(32) = "532" : dmk2(32) = "6" : hhai(32) = 4815
        dmk(33) = "536" : dmk2(33) = "6" : hhai(33) = 5133
        dmk(34) = "354" : dmk2(34) = "5" : hhai(34) = 15186
        dmk(35) = "162" : dmk2(35) = "5" : hhai(35) = 10296
        dmk(36) = "541" : dmk2(36) = "5" : hhai(36) = 8828
        dmk(37) = "341" : dmk2(37) = "4" : hhai(37) = 12435
        dmk(38) = "524" : dmk2(38) = "4" : hhai(38) = 8762
        dmk(39) = "146" : dmk2(39) = "4" : hhai(39) = 8177
        dmk(40) = "163" : dmk2(40) = "4" : hhai(40) = 15250
        ' Runs after all forty assignments so sdmk mirrors the finished dmk rows; placed earlier,
        ' it would copy rows left over from a previously loaded set.
        For i = 1 To 40

            ' Copies index for index, so sdmk(i) always matches dmk(i) for i from 1 to 40, and
            ' sdmk(0) is left as it was.
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Second data set, laid out like r5132: kazz 491, aa, then forty rows whose dmk2 steps down
    ''' from 23 to 4. Because it writes exactly the indices r5132 writes, calling it afterwards
    ''' replaces every value r5132 set.
    ''' </summary>
    Sub r5134()
        kazz = 491
        ' These six aa values also add to 100 (41+9+16+10+21+3).
        aa(1) = 41 : aa(2) = 9 : aa(3) = 16 : aa(4) = 10
        aa(5) = 21 : aa(6) = 3
        dmk(1) = "153" : dmk2(1) = "23" : hhai(1) = 1621
        dmk(2) = "152" : dmk2(2) = "21" : hhai(2) = 3355
        dmk(3) = "154" : dmk2(3) = "16" : hhai(3) = 2180
        dmk(4) = "135" : dmk2(4) = "15" : hhai(4) = 1816
        dmk(5) = "514" : dmk2(5) = "15" : hhai(5) = 5310
        dmk(6) = "134" : dmk2(6) = "14" : hhai(6) = 4789
        dmk(7) = "123" : dmk2(7) = "12" : hhai(7) = 3691
        dmk(8) = "315" : dmk2(8) = "12" : hhai(8) = 2953
        dmk(9) = "512" : dmk2(9) = "12" : hhai(9) = 3925
        dmk(10) = "143" : dmk2(10) = "12" : hhai(10) = 3305
        dmk(11) = "145" : dmk2(11) = "11" : hhai(11) = 6745
        dmk(12) = "531" : dmk2(12) = "11" : hhai(12) = 3139
        dmk(13) = "124" : dmk2(13) = "10" : hhai(13) = 4881
        dmk(14) = "351" : dmk2(14) = "10" : hhai(14) = 1693
        dmk(15) = "415" : dmk2(15) = "10" : hhai(15) = 6130
        dmk(16) = "125" : dmk2(16) = "10" : hhai(16) = 3215
        dmk(17) = "156" : dmk2(17) = "10" : hhai(17) = 2521
        dmk(18) = "314" : dmk2(18) = "10" : hhai(18) = 4035
        dmk(19) = "132" : dmk2(19) = "9" : hhai(19) = 1753
        dmk(20) = "513" : dmk2(20) = "8" : hhai(20) = 2171
        dmk(21) = "215" : dmk2(21) = "8" : hhai(21) = 6297
        dmk(22) = "516" : dmk2(22) = "8" : hhai(22) = 7037
        dmk(23) = "146" : dmk2(23) = "8" : hhai(23) = 7890
        dmk(24) = "126" : dmk2(24) = "7" : hhai(24) = 4384
        dmk(25) = "354" : dmk2(25) = "7" : hhai(25) = 4210
        dmk(26) = "534" : dmk2(26) = "7" : hhai(26) = 6284
        dmk(27) = "536" : dmk2(27) = "7" : hhai(27) = 15594
        dmk(28) = "142" : dmk2(28) = "6" : hhai(28) = 5738
        dmk(29) = "325" : dmk2(29) = "6" : hhai(29) = 15118
        dmk(30) = "543" : dmk2(30) = "6" : hhai(30) = 3625
        dmk(31) = "136" : dmk2(31) = "5" : hhai(31) = 3254
        dmk(32) = "412" : dmk2(32) = "5" : hhai(32) = 15346
        dmk(33) = "162" : dmk2(33) = "5" : hhai(33) = 12152
        dmk(34) = "541" : dmk2(34) = "5" : hhai(34) = 12102
        dmk(35) = "431" : dmk2(35) = "5" : hhai(35) = 9034
        dmk(36) = "631" : dmk2(36) = "5" : hhai(36) = 55154
        dmk(37) = "356" : dmk2(37) = "4" : hhai(37) = 4640
        dmk(38) = "214" : dmk2(38) = "4" : hhai(38) = 9170
        dmk(39) = "165" : dmk2(39) = "4" : hhai(39) = 6007
        dmk(40) = "345" : dmk2(40) = "4" : hhai(40) = 3565
        ' The same copy is repeated here, because without it sdmk would keep the previous set's
        ' strings.
        For i = 1 To 40

            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Third data set: kazz 234 and forty rows with dmk2 falling from 15 to 2, with long runs of
    ''' ties at 4, 3 and 2.
    ''' </summary>
    Sub r5136()
        kazz = 234
        ' These six aa values add to 101 (43+8+16+4+24+6).
        aa(1) = 43 : aa(2) = 8 : aa(3) = 16 : aa(4) = 4
        aa(5) = 24 : aa(6) = 6
        dmk(1) = "153" : dmk2(1) = "15" : hhai(1) = 1288
        dmk(2) = "135" : dmk2(2) = "12" : hhai(2) = 1606
        dmk(3) = "132" : dmk2(3) = "11" : hhai(3) = 2647
        dmk(4) = "513" : dmk2(4) = "10" : hhai(4) = 3578
        dmk(5) = "531" : dmk2(5) = "9" : hhai(5) = 3364
        dmk(6) = "152" : dmk2(6) = "8" : hhai(6) = 1705
        dmk(7) = "512" : dmk2(7) = "7" : hhai(7) = 3522
        dmk(8) = "126" : dmk2(8) = "7" : hhai(8) = 9070
        dmk(9) = "315" : dmk2(9) = "7" : hhai(9) = 4287
        dmk(10) = "136" : dmk2(10) = "6" : hhai(10) = 2226
        dmk(11) = "351" : dmk2(11) = "5" : hhai(11) = 2486
        dmk(12) = "156" : dmk2(12) = "5" : hhai(12) = 3320
        dmk(13) = "163" : dmk2(13) = "5" : hhai(13) = 4854
        dmk(14) = "123" : dmk2(14) = "5" : hhai(14) = 2070
        ' Row order follows dmk2, not hhai. For example, hhai jumps to 21430 here between
        ' neighbours of a few thousand, so no table in this file is sorted by hhai.
        dmk(15) = "346" : dmk2(15) = "4" : hhai(15) = 21430
        dmk(16) = "145" : dmk2(16) = "4" : hhai(16) = 1810
        dmk(17) = "213" : dmk2(17) = "4" : hhai(17) = 6465
        dmk(18) = "314" : dmk2(18) = "4" : hhai(18) = 8025
        dmk(19) = "134" : dmk2(19) = "4" : hhai(19) = 4345
        dmk(20) = "536" : dmk2(20) = "4" : hhai(20) = 9510
        dmk(21) = "563" : dmk2(21) = "4" : hhai(21) = 6787
        dmk(22) = "125" : dmk2(22) = "3" : hhai(22) = 2343
        dmk(23) = "514" : dmk2(23) = "3" : hhai(23) = 7733
        dmk(24) = "516" : dmk2(24) = "3" : hhai(24) = 3383
        dmk(25) = "154" : dmk2(25) = "3" : hhai(25) = 1533
        dmk(26) = "354" : dmk2(26) = "3" : hhai(26) = 6170
        dmk(27) = "541" : dmk2(27) = "3" : hhai(27) = 4186
        dmk(28) = "165" : dmk2(28) = "3" : hhai(28) = 5973
        dmk(29) = "564" : dmk2(29) = "3" : hhai(29) = 9586
        dmk(30) = "615" : dmk2(30) = "3" : hhai(30) = 6730
        dmk(31) = "256" : dmk2(31) = "2" : hhai(31) = 27855
        dmk(32) = "164" : dmk2(32) = "2" : hhai(32) = 6340
        dmk(33) = "162" : dmk2(33) = "2" : hhai(33) = 4855
        dmk(34) = "324" : dmk2(34) = "2" : hhai(34) = 42330
        dmk(35) = "526" : dmk2(35) = "2" : hhai(35) = 17810
        dmk(36) = "345" : dmk2(36) = "2" : hhai(36) = 2120
        dmk(37) = "142" : dmk2(37) = "2" : hhai(37) = 5615
        dmk(38) = "215" : dmk2(38) = "2" : hhai(38) = 5930
        dmk(39) = "546" : dmk2(39) = "2" : hhai(39) = 5545
        dmk(40) = "231" : dmk2(40) = "2" : hhai(40) = 30950
        ' Copies the third set's dmk rows into sdmk(1) to sdmk(40), the same range the assignments
        ' above filled.
        For i = 1 To 40

            sdmk(i) = dmk(i).ToString
        Next
    End Sub
End Class
