' Ranks six entries within each of many label columns and paints the results. In each column an
' entry's rank is one plus the number of entries that beat it. Ranks 1 and 2 are painted yellow
' and green, and some columns paint rank 6 black or write A/B/C grade letters into matching ltu
' labels. When Filpas matches a fixed literal, those letters are tallied into an ordering in
' ltu12, and a spread around the lhtj average is written into lhj3. 隠す separately sizes the six
' lkakusu labels from digits read out of four other labels, and both methods run under On Error
' Resume Next.
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The grade letters in ltu1–ltu10 are written by the passes above the Filpas block and read
    ''' inside it, so that block must stay after every grading pass. Colours and letters are only
    ''' ever set here, except lhp and lhj3, so a value that leaves the top ranks keeps whatever it
    ''' showed before.
    ''' </summary>
    Public Sub 色カラー()
        ' Any statement that throws is skipped, and execution moves on to the next line. This
        ' covers Substring on a short text, a failed text-to-number conversion and an index out of
        ' range, and the target of that statement is left unchanged.
        On Error Resume Next

        Dim smei As Integer
        Dim i As Integer
        Dim j As Integer
        ' id holds each entry's rank for the column being processed and is reused by every pass.
        ' Entries use indexes 1 to 6, and index 0 is not used.
        Dim id(6) As Integer
        Dim nid(6) As String


        Dim tid(6) As String
        Dim id2(6) As Integer

        'レースタイム
        For i = 1 To 6
            nid(i) = lstim(i).Text
            ' An empty time gets a fixed value so it can take part in the comparison. The empty
            ' entry itself still stays uncoloured because of the check on the original text
            ' further down.
            If nid(i) = "" Then
                nid(i) = "2:50.0"
            End If
        Next
        For i = 1 To 6

            ' Rank is one plus the count of entries whose text is strictly smaller, so ties share
            ' a rank and the next rank is skipped. For example, "1:49.8", "1:50.1", "1:49.8" give
            ' ranks 1, 3, 1. Texts are compared character by character, so the order matches the
            ' time order only when all texts share one layout.
            id(i) = 1
            For j = 1 To 6
                If nid(i) > nid(j) Then
                    id(i) = id(i) + 1
                End If
            Next
        Next
        'csv取得タイム色
        For i = 1 To 6
            If lstim(i).Text <> "" Then
                ' Only ranks 1, 2 and 6 are coloured. With ties, two entries can both be yellow,
                ' and no entry may reach rank 6.
                If id(i) = 1 Then
                    lstim(i).BackColor = Color.Yellow
                End If
                If id(i) = 2 Then
                    lstim(i).BackColor = Color.Green
                End If
                If id(i) = 6 Then
                    lstim(i).BackColor = Color.Black
                End If
            End If
        Next
        'ハロンタイム色
        For i = 1 To 6
            id(i) = 0
        Next


        For i = 1 To 6

            tid(i) = lhstim(i).Text
            If tid(i) = "" Then
                ' A fixed value is used here as well, but with a different layout from the
                ' race-time placeholder above.
                tid(i) = "2:00:00"
            End If
        Next
        For i = 1 To 6

            id(i) = 1
            For j = 1 To 6
                If tid(i) > tid(j) Then
                    id(i) = id(i) + 1
                End If
            Next
        Next
        For i = 1 To 6
            If lhstim(i).Text <> "" Then
                If id(i) = 1 Then
                    lhstim(i).BackColor = Color.Yellow
                End If
                If id(i) = 2 Then
                    lhstim(i).BackColor = Color.Green
                End If
                If id(i) = 6 Then
                    lhstim(i).BackColor = Color.Black
                End If
            End If
        Next


        '距離タイム色
        For i = 1 To 6
            id(i) = 1
            For j = 1 To 6
                ' The extra test stops empty labels from counting as beaten. Without it, ""
                ' compares below every non-empty text, so each non-empty entry would be pushed
                ' down once for every empty one.
                If lhnj(i).Text > lhnj(j).Text And lhnj(j).Text <> "" Then
                    id(i) = id(i) + 1
                End If
            Next
        Next
        For i = 1 To 6
            If lhnj(i).Text <> "" Then
                If id(i) = 1 Then
                    lhnj(i).BackColor = Color.Yellow
                    ' Ranks 1 to 3 in this column also write A, B or C into ltu10, which the tally
                    ' further down reads.
                    ltu10(i).Text = "A"
                    ltu10(i).BackColor = Color.Yellow
                End If
                If id(i) = 2 Then
                    lhnj(i).BackColor = Color.Green
                    ltu10(i).Text = "B"
                    ltu10(i).BackColor = Color.Green
                End If
                If id(i) = 3 Then
                    ltu10(i).Text = "C"
                End If
                If id(i) = 6 Then
                    lhnj(i).BackColor = Color.Black
                End If

            End If
        Next
        '時計色
        For i = 1 To 6
            id(i) = 1
            For j = 1 To 6
                If lhtj(i).Text > lhtj(j).Text And lhtj(j).Text <> "" Then
                    id(i) = id(i) + 1
                End If
            Next
        Next

        For i = 1 To 6

            If lhtj(i).Text <> "" Then
                If id(i) = 1 Then
                    lhtj(i).BackColor = Color.Yellow

                End If
                If id(i) = 2 Then
                    lhtj(i).BackColor = Color.Green
                End If
                If id(i) = 6 Then
                    lhtj(i).BackColor = Color.Black
                End If
            End If
        Next
        '上がり差色
        For i = 1 To 6
            id(i) = 1
            For j = 1 To 6
                ' Larger numbers rank first here, the reverse of the time columns, because the
                ' count is of entries with a bigger value. Val gives 0 for empty or non-numeric
                ' text.
                If Val(lsu(i).Text) < Val(lsu(j).Text) Then

                    id(i) = id(i) + 1
                End If
            Next
        Next


        Dim hh() As Single
        Dim t() As Single
        Dim sup() As Single
        ReDim hh(6)
        ReDim t(6)
        ReDim sup(6 * 11)

        For i = 1 To 6
            ' Characters 2 to 5 of the text become the seconds, which assumes a one-digit minute.
            ' For example, "1:58.3" gives 58.3, and adding 60 for the minute makes hh 118.3.
            t(i) = lhstim(i).Text.Substring(2, 4)
        Next
        For i = 1 To 6
            hh(i) = 60 + t(i)
        Next

        For i = 1 To 6
            ' The seconds are scaled by lhnj divided by ltt, where ltt is zero-based so ltt(i - 1)
            ' belongs to entry i. For example, 118.3 × 1800 / 1800 stays 118.3.
            sup(i) = hh(i) * Val(lhnj(i).Text) / Val(ltt(i - 1).Text)
        Next

        For i = 1 To 6
            If lhnj(i).Text <> "" And lhstim(i).Text <> "" Then
                ' The 60 added above is taken off again and the minute is fixed at 1, so 118.3 is
                ' shown as "1:58.3". lsetm is written only when both inputs are present, and
                ' otherwise keeps its earlier text.
                lsetm(i).Text = "1:" & String.Format("{0:00.0}", (sup(i) - 60))
            End If
        Next

        For i = 1 To 6
            tid(i) = lsetm(i).Text
            If tid(i) = "" Then
                tid(i) = "2:00:00"
            End If
        Next
        For i = 1 To 6
            ' lsetm is ranked like the other time columns, using the same "2:00:00" placeholder
            ' for empty labels.
            id(i) = 1
            For j = 1 To 6
                If tid(i) > tid(j) Then
                    id(i) = id(i) + 1
                End If
            Next
        Next

        ' yosoku runs after lsetm has been written and before lhp is ranked.
        yosoku()
        '計算速度
        For i = 1 To 6

            id(i) = 1
            For j = 1 To 6
                ' The text on the left is compared with a number, so Visual Basic converts it to a
                ' number first, and the largest lhp value gets rank 1. Text that cannot be
                ' converted raises an error, which skips that increment.
                If lhp(i).Text < Val(lhp(j).Text) Then
                    id(i) = id(i) + 1
                End If
            Next
        Next

        For i = 1 To 6
            ' lhp is reset to white on every run, and its third rank is shown in orange.
            lhp(i).BackColor = Color.White
            If lhp(i).Text <> "" Then
                If id(i) = 1 Then
                    lhp(i).BackColor = Color.Yellow

                End If
                If id(i) = 2 Then
                    lhp(i).BackColor = Color.Green
                End If
                If id(i) = 3 Then
                    lhp(i).BackColor = Color.Orange
                End If
            End If
        Next
        'ｓ指数
        For i = 1 To 6
            id(i) = 1
            For j = 1 To 6
                ' The lsu ranking repeats the one computed earlier, because id was overwritten in
                ' between by the lsetm and lhp passes.
                If Val(lsu(i).Text) < Val(lsu(j).Text) Then
                    id(i) = id(i) + 1
                End If
            Next
        Next

        For i = 1 To 6

            If lsu(i).Text <> "" Then
                If id(i) = 1 Then
                    lsu(i).BackColor = Color.Yellow
                    ltu1(i).Text = "A"
                    ltu1(i).BackColor = Color.Yellow
                End If
                If id(i) = 2 Then
                    lsu(i).BackColor = Color.Green
                    ltu1(i).Text = "B"
                    ltu1(i).BackColor = Color.Green
                End If
                If id(i) = 3 Then
                    ltu1(i).Text = "C"
                End If
            End If
        Next


        For i = 1 To 6
            id(i) = 0
        Next
        'TS指数
        For i = 1 To 6

            id(i) = 1
            For j = 1 To 6
                If Val(lts(i).Text) < Val(lts(j).Text) Then
                    id(i) = id(i) + 1
                End If
            Next
        Next

        For i = 1 To 6

            If lts(i).Text <> "" Then
                If id(i) = 1 Then
                    lts(i).BackColor = Color.Yellow
                    ' This column also colours lcsu2 and grades into ltu3. Rank 3 writes a
                    ' lowercase "c", which the tally ignores just as it ignores "C", since it
                    ' counts only "A" and "B".
                    lcsu2(i).BackColor = Color.Yellow
                    ltu3(i).Text = "A"
                    ltu3(i).BackColor = Color.Yellow
                End If
                If id(i) = 2 Then
                    lcsu2(i).BackColor = Color.Green
                    lts(i).BackColor = Color.Green
                    ltu3(i).Text = "B"
                    ltu3(i).BackColor = Color.Green
                End If
                If id(i) = 3 Then
                    ltu3(i).Text = "c"
                End If
                If id(i) = 6 Then
                    lcsu2(i).BackColor = Color.Black
                End If

            End If
        Next

        For i = 1 To 6
            id(i) = 1
            For j = 1 To 6
                If Val(lssu(i).Text) < Val(lssu(j).Text) Then
                    id(i) = id(i) + 1
                End If
            Next
        Next

        For i = 1 To 6


            If lssu(i).Text <> "" Then
                If id(i) = 1 Then
                    lssu(i).BackColor = Color.Yellow
                    ' Ranks in lssu also colour lssu2 and write grades into ltu2.
                    lssu2(i).BackColor = Color.Yellow
                    ltu2(i).Text = "A"
                    ltu2(i).BackColor = Color.Yellow
                End If
                If id(i) = 2 Then
                    ltu2(i).Text = "B"
                    lssu(i).BackColor = Color.Green
                    lssu2(i).BackColor = Color.Green
                    ltu2(i).BackColor = Color.Green
                End If
                If id(i) = 3 Then
                    ltu2(i).Text = "c"
                End If
                If id(i) = 6 Then
                    lssu2(i).BackColor = Color.Black
                End If

            End If
        Next

        For i = 1 To 6
            id(i) = 1
            For j = 1 To 6
                ' lt2, lt3 and lt1 are zero-based, so entry i is found at index i - 1.
                If Val(lt2(i - 1).Text) < Val(lt2(j - 1).Text) Then
                    id(i) = id(i) + 1
                End If
            Next
        Next
        For i = 1 To 6
            If lt2(i - 1).Text <> "" Then
                If id(i) = 1 Then
                    lt2(i - 1).BackColor = Color.Yellow
                End If
                If id(i) = 2 Then
                    lt2(i - 1).BackColor = Color.Green
                End If
            End If
        Next
        For i = 1 To 6
            id(i) = 1
            For j = 1 To 6
                If Val(lt3(i - 1).Text) < Val(lt3(j - 1).Text) Then
                    id(i) = id(i) + 1
                End If
            Next
        Next
        For i = 1 To 6
            If lt3(i - 1).Text <> "" Then
                If id(i) = 1 Then
                    lt3(i - 1).BackColor = Color.Yellow
                End If
                If id(i) = 2 Then
                    lt3(i - 1).BackColor = Color.Green
                End If
            End If
        Next
        For i = 1 To 6
            id(i) = 1
            For j = 1 To 6
                If Val(lt1(i - 1).Text) < Val(lt1(j - 1).Text) Then
                    id(i) = id(i) + 1
                End If
            Next
        Next
        For i = 1 To 6
            If lt1(i - 1).Text <> "" Then
                If id(i) = 1 Then
                    lt1(i - 1).BackColor = Color.Yellow
                End If
                If id(i) = 2 Then
                    lt1(i - 1).BackColor = Color.Green
                End If
            End If
        Next
        For i = 1 To 6
            ' An lfk value of 1 or more is marked red with white text, whatever the other entries
            ' hold.
            If Val(lfk(i).Text) >= 1 Then
                lfk(i).BackColor = Color.Red
                lfk(i).ForeColor = Color.White
            End If

            ' These compare against full-width digit characters, so a half-width "1" or "2" in
            ' lznt does not match.
            If Me.lznt(i).Text = "１" Then
                lznt(i).BackColor = Color.Yellow
            End If
            If Me.lznt(i).Text = "２" Then
                lznt(i).BackColor = Color.Green
            End If


        Next
        For i = 1 To 6
            id(i) = 1
            For j = 1 To 6
                If Val(lmo(i).Text) < Val(lmo(j).Text) Then
                    id(i) = id(i) + 1
                End If
            Next
        Next
        For i = 1 To 6
            ' The lmo, lfn, lhst1 and lhst2 grades are guarded by lt1(i - 1), the same boat's lt1
            ' label, rather than by their own labels.
            If lt1(i - 1).Text <> "" Then
                If id(i) = 1 Then
                    lmo(i).BackColor = Color.Yellow
                    ltu5(i).Text = "A"
                    ltu5(i).BackColor = Color.Yellow
                End If
                If id(i) = 2 Then
                    lmo(i).BackColor = Color.Green
                    ltu5(i).Text = "B"
                    ltu5(i).BackColor = Color.Green
                End If
                If id(i) = 3 Then
                    ltu5(i).Text = "C"
                End If
            End If
        Next
        For i = 1 To 6
            id(i) = 1
            For j = 1 To 6
                If Val(lfn(i).Text) < Val(lfn(j).Text) Then
                    id(i) = id(i) + 1
                End If
            Next
        Next
        For i = 1 To 6
            If lt1(i - 1).Text <> "" Then
                If id(i) = 1 Then
                    lfn(i).BackColor = Color.Yellow
                    ltu6(i).Text = "A"
                    ltu6(i).BackColor = Color.Yellow
                End If
                If id(i) = 2 Then
                    lfn(i).BackColor = Color.Green
                    ltu6(i).Text = "B"
                    ltu6(i).BackColor = Color.Green
                End If
                If id(i) = 3 Then
                    ltu6(i).Text = "C"
                End If
            End If
        Next
        For i = 1 To 6
            id(i) = 1
            For j = 1 To 6
                ' The count here is of entries with a smaller value, so the smallest lhst1 ranks
                ' first.
                If Val(lhst1(i).Text) > Val(lhst1(j).Text) Then
                    id(i) = id(i) + 1
                End If
            Next
        Next
        For i = 1 To 6
            If lt1(i - 1).Text <> "" Then
                If id(i) = 1 Then
                    lhst1(i).BackColor = Color.Yellow
                    ltu7(i).Text = "A"
                    ltu7(i).BackColor = Color.Yellow
                End If
                If id(i) = 2 Then
                    lhst1(i).BackColor = Color.Green
                    ltu7(i).Text = "B"
                    ltu7(i).BackColor = Color.Green
                End If
                If id(i) = 3 Then
                    ltu7(i).Text = "C"
                End If
            End If
        Next
        'lhst2
        If lhst2(1).Text.Substring(0, 1) <> "N" Then
            For i = 1 To 6
                id(i) = 1
                For j = 1 To 6
                    If Val(lhst2(i).Text) > Val(lhst2(j).Text) Then
                        id(i) = id(i) + 1
                    End If
                Next
            Next
            For i = 1 To 6
                If lt1(i - 1).Text <> "" Then
                    If id(i) = 1 Then
                        lhst2(i).BackColor = Color.Yellow
                        ltu8(i).Text = "A"
                        ltu8(i).BackColor = Color.Yellow
                    End If
                    If id(i) = 2 Then
                        lhst2(i).BackColor = Color.Green
                        ltu8(i).Text = "B"
                        ltu8(i).BackColor = Color.Green
                    End If
                    If id(i) = 3 Then
                        ltu8(i).Text = "C"
                    End If
                End If
            Next
        End If
        For i = 1 To 6
            id(i) = 1
            For j = 1 To 6
                If Val(ldmt(i).Text) < Val(ldmt(j).Text) Then
                    id(i) = id(i) + 1
                End If
            Next
        Next
        For i = 1 To 6
            ' ldmt grades are written without any empty-label check. If every label is empty, Val
            ' gives 0 for each, all six tie at rank 1, and every entry gets "A".
            If id(i) = 1 Then
                ltu4(i).Text = "A"
                ltu4(i).BackColor = Color.Yellow
            End If
            If id(i) = 2 Then
                ltu4(i).BackColor = Color.Green
                ltu4(i).Text = "B"
            End If
            If id(i) = 3 Then
                ltu4(i).Text = "C"
            End If
        Next
        Dim sukooin(6) As String
        For i = 1 To 6
            ' Builds a signed number from two characters of lcns. Text starting with "F" takes
            ' characters 2–3 and negates them, so "12" there becomes -12; any other text takes
            ' characters 1–2 as they are.
            If lcns(i).Text.Substring(0, 1) = "F" Then
                sukooin(i) = "-" + lcns(i).Text.Substring(2, 2)
            Else
                sukooin(i) = lcns(i).Text.Substring(1, 2)

            End If
        Next
        For i = 1 To 6
            id(i) = 1
            For j = 1 To 6
                ' The smallest value ranks first, so negated "F" entries come ahead of the rest.
                ' For example, -12 ranks before 5.
                If Val(sukooin(i)) > Val(sukooin(j)) Then
                    id(i) = id(i) + 1
                End If
            Next
        Next
        For i = 1 To 6
            If id(i) = 1 Then
                ltu9(i).Text = "A"
                ltu9(i).BackColor = Color.Yellow
            End If
            If id(i) = 2 Then
                ltu9(i).BackColor = Color.Green
                ltu9(i).Text = "B"
            End If
            If id(i) = 3 Then
                ltu9(i).Text = "C"
            End If
        Next
        ' The tally and the ltu12 ordering run only when Filpas equals this literal.
        If Filpas = "x9999ppx" Then

            Dim x, xz, zz2, n5, n34, s34, s12 As Integer
            Dim idd(6) As Integer
            For i = 1 To 6
                ' idd(i) gains one for each of ltu1–ltu10 that shows "A" or "B". idd is a new
                ' zeroed array each time this block runs.
                If ltu1(i).Text = "A" Or ltu1(i).Text = "B" Then
                    idd(i) = idd(i) + 1
                End If
                If ltu2(i).Text = "A" Or ltu2(i).Text = "B" Then
                    idd(i) = idd(i) + 1

                End If
                If ltu3(i).Text = "A" Or ltu3(i).Text = "B" Then
                    idd(i) = idd(i) + 1

                End If
                If ltu4(i).Text = "A" Or ltu4(i).Text = "B" Then
                    idd(i) = idd(i) + 1
                End If
                If ltu5(i).Text = "A" Or ltu5(i).Text = "B" Then
                    idd(i) = idd(i) + 1
                End If
                If ltu6(i).Text = "A" Or ltu6(i).Text = "B" Then
                    idd(i) = idd(i) + 1
                End If
                If ltu7(i).Text = "A" Or ltu7(i).Text = "B" Then
                    idd(i) = idd(i) + 1

                End If
                If ltu8(i).Text = "A" Or ltu8(i).Text = "B" Then
                    idd(i) = idd(i) + 1
                End If
                If ltu9(i).Text = "A" Or ltu9(i).Text = "B" Then
                    idd(i) = idd(i) + 1

                End If
                If ltu10(i).Text = "A" Or ltu10(i).Text = "B" Then
                    idd(i) = idd(i) + 1
                End If
            Next
            x = 0
            xz = 0
            zz2 = 0
            n5 = 0
            n34 = 0
            For i = 1 To 6
                ' n5 counts entries with five or more top grades, capped at 3. n34 counts entries
                ' with three or four.
                If idd(i) >= 5 And n5 < 3 Then
                    n5 = n5 + 1
                End If
                If idd(i) = 4 Or idd(i) = 3 Then
                    n34 = n34 + 1
                End If
            Next
            ' Worked example: idd = 7,5,4,3,2,0 gives n5 = 2, n34 = 2, s34 = 2 and s12 = 4.
            ' Entries 1 and 2 then fill slots 1–2, entries 3 and 4 fill slots 3–4, entry 5 fills
            ' slot 5, and entry 6 is not listed.
            s34 = Math.Max(2, n5)
            s12 = Math.Max(4, s34 + n34)
            For i = 1 To 6

                If x < 3 Then
                    ' idd counts A or B grades over the ten grade columns, so it runs from 0 to
                    ' 10. Boats with 5 or more go to slots 1–3, with at most three taken. Boats
                    ' with 3–4 are placed from slot 3 onward, and boats with 1–2 from slot 5
                    ' onward, each group after the slots used above it. Boats with 0 are never
                    ' listed.
                    If idd(i) >= 5 Then
                        x = x + 1
                        ' Slots hold entry numbers. The loop runs in entry order, so within each
                        ' group a lower entry number takes the earlier slot.
                        ltu12(x).Text = i
                    End If
                End If
                If idd(i) = 4 Or idd(i) = 3 Then
                    If idd(i) = 3 Or idd(i) = 4 Then
                        xz = xz + 1
                        ltu12(s34 + xz).Text = i
                    End If
                    If xz = 1 Then
                        ltu12(s34 + 1).Text = i
                    End If

                End If
                If idd(i) = 1 Or idd(i) = 2 Then
                    If idd(i) = 2 Or idd(i) = 1 Then
                        zz2 = zz2 + 1
                        ltu12(s12 + zz2).Text = i
                    End If

                End If

            Next
        End If

        For i = 1 To 6
            ' Each lhtj value is scaled by 100 and added into the Integer smei, so every running
            ' sum is rounded to a whole number. smei is a local that starts at 0 on each call.
            smei = smei + Val(lhtj(i).Text) * 100
        Next
        ' The average is rounded back to an Integer. For example, 6.70, 6.75, 6.80, 6.65, 6.90 and
        ' 6.60 give 4040 / 6 = 673.3, which becomes 673.
        smei = smei / 6
        For i = 1 To 6
            ' Each entry gets the average minus its own scaled value. With the example above, 6.70
            ' gives 3, shown orange, and 6.80 gives -7, shown white. An empty lhtj counts as 0 in
            ' both the sum and the difference.
            lhj3(i).Text = smei - Val(lhtj(i).Text) * 100
        Next
        For i = 1 To 6
            If Val(lhj3(i).Text) >= 0 Then
                lhj3(i).BackColor = Color.Orange
            Else
                lhj3(i).BackColor = Color.White
            End If

        Next

    End Sub
    ''' <summary>
    ''' Sets each of the six lkakusu labels to either a narrow strip or a wide band, depending on
    ''' whether Label724 holds text and on digits read from it and three other labels.
    ''' </summary>
    Public Sub 隠す()

        On Error Resume Next
        For i1 = 1 To 6
            ' Every lkakusu label starts narrow at the right, 10 wide at left 425. This is the
            ' state left in place when Label724 is empty.
            lkakusu(i1).Width = 10
            lkakusu(i1).Left = 425
        Next


        If Label724.Text = "" Then
            Exit Sub
        End If
        For i1 = 1 To 6
            ' All six are then widened to 250 at left 185. That ends at x = 435, the same right
            ' edge as the narrow state (425 + 10).
            lkakusu(i1).Width = 250
            lkakusu(i1).Left = 185
        Next

        Dim jj(6) As Integer
        ' Each jj value is one character read as a digit: characters 0 and 2 of Label724, then
        ' character 2 of Label723, Label722 and Label906. Val gives 0 for a non-digit.
        jj(1) = Val(Label724.Text.Substring(0, 1))
        jj(2) = Val(Label724.Text.Substring(2, 1))
        jj(3) = Val(Label723.Text.Substring(2, 1))
        jj(4) = Val(Label722.Text.Substring(2, 1))
        jj(5) = Val(Label906.Text.Substring(2, 1))
        ' The loop returns the labels numbered jj(1) to jj(4) to the narrow state, so the other
        ' entries stay wide.
        For i = 1 To 4
            lkakusu(jj(i)).Width = 10
            lkakusu(jj(i)).Left = 425

        Next

    End Sub

End Class
