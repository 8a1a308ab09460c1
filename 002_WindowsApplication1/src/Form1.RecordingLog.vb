' Appends the contents of ListBox4 to a monthly CSV file as fixed-layout records, reads such a
' file back to tally matching records by range tag, and appends a dated weekday line to a monthly
' text file. 記録 and csv読む share one record layout: 記録 writes fourteen fields per line with Write
' and WriteLine, and csv読む reads them back with fourteen Input calls into the class-level xd
' array. Both build the file name from the current year and month, so every day of a month adds to
' the same file. The paths depend on File1, kenAB and fileAB.
Imports System.Data.OleDb
Imports System.Security.Cryptography


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one CSV record per ListBox4 item to the month's file, opened for append so earlier
    ''' records are kept. Under On Error Resume Next a failing statement is skipped; the error
    ''' number is checked only right after FileOpen, so a file that cannot be opened ends the method
    ''' with a message box.
    ''' </summary>
    Sub 記録()
        On Error Resume Next
        Dim nows As String
        Dim fname As String
        Dim fele As String
        Dim fname1 As String
        Dim fileCsv As String
        Dim flg As String
        Dim i As Integer
        Dim file2 As String
        Dim i1, i2, i3 As String
        Dim i5 As String
        Dim i6 As String
        Dim i7 As String
        Dim i8 As String
        Dim i9 As String
        Dim i10 As String
        Dim i11 As String
        Dim i12 As String
        Dim i13 As String
        Dim i14 As String
        Dim i15 As String
        Dim i16 As String
        Dim i17 As String
        Dim i18 As String
        Dim i19 As String
        Dim i20 As String
        Dim i01 As String
        Dim i4, j, j1 As Integer
        Dim i21, i22, i23, i24, i25 As String
        Dim i26 As String
        Dim i27 As String
        Dim i28 As String
        Dim i29 As String
        nows = Date.Now.ToString("yyMMdd")
        fname = Date.Now.ToString("yyMM")
        flg = ""
        fele = ""
        fname1 = ""
        fele = fname & ".csv"
        fname1 = "f1-4h.txx"
        fileCsv = fname & ".csv"

        i = FreeFile() ' ファイル番号を取得します。

        ' For kenAB = "A" the name is A, then the four-digit year and month, then .csv, so each
        ' prefix gets one file per month.
        FileOpen(i, "c:" & File1 & "sk\" & kenAB & fname & ".csv", OpenMode.Append)
        If Err.Number <> 0 Then
            MsgBox(Err.Description)
            Exit Sub
        End If

        ' Each item yields exactly one record, whatever its length.
        For j = 0 To ListBox4.Items.Count - 1

            i5 = Len(ListBox4.Items(j).ToString)
            i4 = i5.IndexOf("円")
            j1 = Len(ListBox4.Items(j).ToString)

            ' Each list item is read as fixed-width columns by character position. The slices
            ' overlap, so i29 spans characters 15 to 19. A slice past the end of a short item
            ' stays empty.
            i21 = "" : i22 = "" : i23 = "" : i24 = "" : i29 = "" : i6 = "" : i7 = "" : i8 = ""
            i21 = ListBox4.Items(j).ToString.Substring(0, 5)
            i22 = ListBox4.Items(j).ToString.Substring(6, 3)
            i23 = ListBox4.Items(j).ToString.Substring(10, 2)
            i24 = ListBox4.Items(j).ToString.Substring(12, 1)
            i25 = ListBox4.Items(j).ToString.Substring(13, 3)
            i26 = ListBox4.Items(j).ToString.Substring(17, 3)
            i27 = ListBox4.Items(j).ToString.Substring(21, 4)
            i28 = ListBox4.Items(j).ToString.Substring(25, 4)
            i29 = ListBox4.Items(j).ToString.Substring(15, 5)
            i6 = ListBox4.Items(j).ToString.Substring(19, 8)
            i7 = ListBox4.Items(j).ToString.Substring(26, 2)
            i8 = ListBox4.Items(j).ToString.Substring(28, 8)
            i9 = ListBox4.Items(j).ToString.Substring(34, 8)

            ' Write separates values with commas and quotes strings, which lets csv読む take a
            ' record apart with one Input call per field; the first field is today's date.
            Write(i, Today.AddDays(0))
            Write(i, i21)
            Write(i, i22)
            Write(i, i23)
            Write(i, i24)
            Write(i, "---")
            Write(i, "---")
            Write(i, "---")
            Write(i, "---")
            ' The leading apostrophe becomes part of the stored value. csv読む compares field 10
            ' including it, as in "'  1-2": the apostrophe and five characters.
            Write(i, "'" & i29)
            Write(i, i6)
            ' Field 12 gets the same apostrophe prefix as field 10.
            Write(i, "'" & i7)
            Write(i, i8)
            ' WriteLine adds a fourteenth, empty field and ends the line; csv読む reads exactly
            ' fourteen fields per record, so adding or removing a Write here shifts every field it
            ' reads.
            WriteLine(i, "")

        Next
        FileClose(i) ' ファイルを閉じます。
        file2 = nows

    End Sub

    ''' <summary>
    ''' Reads the month's A or B file record by record into xd. For records whose field 6 or field 7
    ''' begins with kenx, it counts them and sums fields 11 and 14 for each range tag in field 10.
    ''' Field 6 feeds the numSuijun counters and q1 to q9, and field 7 feeds the numGenzai counters
    ''' and q11 to q18.
    ''' </summary>
    Sub csv読む()
        On Error Resume Next
        Dim cnt, cnt1, cnt2 As Integer
        Dim aa As String
        Dim bb As String
        Dim q1 As Integer
        Dim q2 As Integer
        Dim q3 As Integer
        Dim q4 As Integer
        Dim q5 As Integer
        Dim q6 As Integer
        Dim q7 As Integer
        Dim q8 As Integer
        Dim q9 As Integer
        Dim q10 As Integer
        Dim q11 As Integer
        Dim q12 As Integer
        Dim q15 As Integer
        Dim q17 As Integer

        Dim l As String
        ' i sizes the local arrays below and is also the index just before the first record, so
        ' the first record read goes to xd(1001).
        Dim i As Integer = 1000


        Dim typ(i) As String
        Dim nam() As String
        Dim dan() As String
        Dim n1() As String
        Dim sukai() As String
        Dim kan() As String
        Dim gen(i) As String
        Dim f(i) As String
        Dim mik(i) As String
        Dim hat(i) As String
        Dim kak(i) As String
        Dim pos(i) As String
        Dim sei(i) As String
        Dim mei(i) As String


        ReDim nam(i)
        ReDim dan(i)
        ReDim n1(i)
        ReDim sukai(i)
        ReDim kan(i)

        Dim s As String
        s = Date.Now.ToString("yyMMdd")
        Dim w As String

        w = Date.Now.ToString("yyMM")

        Dim jj As Integer
        jj = FreeFile() ' ファイル番号を取得します。

        l = ""
        ' Only fileAB values "A" and "B" select a file; any other value leaves l empty.
        If fileAB = "A" Then
            l = "C:\mkt\fil\sk\A" & w & ".csv"

        End If

        If fileAB = "B" Then
            l = "C:\mkt\fil\sk\B" & w & ".csv"

        End If

        Dim numSuijun As Integer = 0
        Dim numGenzai As Integer = 0
        Dim numSuijun1 As Integer = 0
        Dim numSuijun2 As Integer = 0
        Dim numSuijun3 As Integer = 0
        Dim numSuijun4 As Integer = 0

        Dim numGenzai1 As Integer = 0
        Dim numGenzai2 As Integer = 0
        Dim numGenzai3 As Integer = 0
        Dim numGenzai4 As Integer = 0

        Dim q13 As Integer = 0
        Dim q14 As Integer = 0
        Dim q16 As Integer = 0
        Dim q18 As Integer = 0

        FileOpen(jj, l, OpenMode.Input)

        While Not EOF(jj)
            i = i + 1
            ' xd is not declared in this method, so the records stay in the class-level array
            ' after it returns; ReDim Preserve grows it by one element per record and keeps
            ' earlier entries.
            ReDim Preserve xd(i)
            Input(jj, xd(i).xd1)
            Input(jj, xd(i).xd2)
            Input(jj, xd(i).xd3)
            Input(jj, xd(i).xd4)
            Input(jj, xd(i).xd5)
            Input(jj, xd(i).xd6)
            Input(jj, xd(i).xd7)
            Input(jj, xd(i).xd8)
            Input(jj, xd(i).xd9)
            Input(jj, xd(i).xd10)
            Input(jj, xd(i).xd11)
            Input(jj, xd(i).xd12)
            Input(jj, xd(i).xd13)
            Input(jj, xd(i).xd14)
            ' The two prefix tests cannot both match. A three-character kenx can only equal the
            ' first three characters, and a two-character kenx only the first two, so a record is
            ' counted here at most once.
            If xd(i).xd6.Substring(0, 3) = kenx Then
                numSuijun = numSuijun + 1
                If xd(i).xd10 = "'  1-2" Then
                    numSuijun1 = numSuijun1 + 1
                    ' Val reads the leading number of a field and gives 0 for a blank one, so
                    ' "120" adds 120 to q1 and "" adds nothing.
                    q1 = q1 + Val(xd(i).xd11)
                    q3 = q3 + Val(xd(i).xd14)
                End If

                If xd(i).xd10 = "'  1-3" Then
                    numSuijun2 = numSuijun2 + 1
                    q2 = q2 + Val(xd(i).xd11)
                    q4 = q4 + Val(xd(i).xd14)
                End If
                If xd(i).xd10 = "'  1-4" Then
                    numSuijun3 = numSuijun3 + 1
                    q5 = q5 + Val(xd(i).xd11)
                    q6 = q6 + Val(xd(i).xd14)
                End If
                If xd(i).xd10 = "'  1-5" Then
                    numSuijun4 = numSuijun4 + 1
                    q7 = q7 + Val(xd(i).xd11)
                    q9 = q9 + Val(xd(i).xd14)
                End If

            End If
            If xd(i).xd6.Substring(0, 2) = kenx Then
                numSuijun = numSuijun + 1
                If xd(i).xd10 = "'  1-2" Then
                    numSuijun1 = numSuijun1 + 1
                    q1 = q1 + Val(xd(i).xd11)
                    q3 = q3 + Val(xd(i).xd14)
                End If

                If xd(i).xd10 = "'  1-3" Then
                    numSuijun2 = numSuijun2 + 1
                    q2 = q2 + Val(xd(i).xd11)
                    q4 = q4 + Val(xd(i).xd14)
                End If
                If xd(i).xd10 = "'  1-4" Then
                    numSuijun3 = numSuijun3 + 1
                    q5 = q5 + Val(xd(i).xd11)
                    q6 = q6 + Val(xd(i).xd14)
                End If
                If xd(i).xd10 = "'  1-5" Then
                    numSuijun4 = numSuijun4 + 1
                    q7 = q7 + Val(xd(i).xd11)
                    q9 = q9 + Val(xd(i).xd14)
                End If

            End If

            ' Field 7 is tested independently of field 6, so one record can add to both the Suijun
            ' and the Genzai totals.
            If xd(i).xd7.Substring(0, 2) = kenx Then

                numGenzai = numGenzai + 1
                If xd(i).xd10 = "'  1-2" Then
                    numGenzai1 = numGenzai1 + 1
                    q11 = q11 + Val(xd(i).xd11)
                    q13 = q13 + Val(xd(i).xd14)
                End If

                If xd(i).xd10 = "'  1-3" Then
                    numGenzai2 = numGenzai2 + 1
                    q12 = q12 + Val(xd(i).xd11)
                    q14 = q14 + Val(xd(i).xd14)
                End If
                If xd(i).xd10 = "'  1-4" Then
                    numGenzai3 = numGenzai3 + 1
                    q15 = q15 + Val(xd(i).xd11)
                    q16 = q16 + Val(xd(i).xd14)
                End If
                If xd(i).xd10 = "'  1-5" Then
                    numGenzai4 = numGenzai4 + 1
                    q17 = q17 + Val(xd(i).xd11)
                    q18 = q18 + Val(xd(i).xd14)
                End If

            End If
            ' A blank first field ends reading, but only after that record has been stored in xd
            ' and tested against kenx.
            If xd(i).xd1 = "" Then Exit While
            Debug.WriteLine(xd(i).xd1, xd(i).xd2, xd(i).xd3, xd(i).xd4, xd(i).xd5, xd(i).xd6, xd(i).xd7, xd(i).xd8, xd(i).xd9, xd(i).xd10, xd(i).xd11, xd(i).xd12, xd(i).xd13)

        End While
        FileClose(jj) ' ファイルを閉じます。


    End Sub

    ''' <summary>
    ''' Appends a line with today's yyMMdd and weekday name to the month's text file. There is no On
    ''' Error handler here, so a failed open raises an exception to the caller.
    ''' </summary>
    Sub kiro2()
        Dim W As String
        W = Date.Now.ToString("yyMM")

        Dim S As String
        Dim s0 As String
        Dim s1 As String
        Dim sYoubi As String
        S = Date.Now.ToString("yyMMdd")
        ' Weekday counts Sunday as 1 and WeekdayName uses the same first day, so the pair yields
        ' today's name in the current culture.
        sYoubi = WeekdayName(Weekday(Now, FirstDayOfWeek.Sunday), , FirstDayOfWeek.Sunday) '曜日（日曜日始まり）

        s0 = ""

        s0 = W & ".txt"
        s1 = W & ".txt"
        Dim iii As Integer
        iii = FreeFile() ' ファイル番号を取得します。
        ' The name is yyMM.txt in the same sk folder 記録 uses, so each month has its own text file.
        s0 = "c:" & File1 & "sk\" & s1
        Dim cnt1 As Integer
        cnt1 = 0
        FileOpen(iii, s0, OpenMode.Append)
        ' Print adds no line end, so the date digits run straight into the weekday name, and
        ' PrintLine with an empty string finishes the line.
        Print(iii, S & sYoubi)
        PrintLine(iii, "")
        FileClose(iii)
    End Sub

End Class
