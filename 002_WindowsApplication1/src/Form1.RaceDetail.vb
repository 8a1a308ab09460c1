' Grades and colours six entries per row of indexed label arrays, and reloads the form's displays
' when a list item is chosen. 色カラー2 ranks each row, colours the top two yellow and green (and
' sixth black where it does so), and writes A/B/C grade letters into the ltu label arrays. It also
' derives a time per entry into lsetm and sizes the lgg/lgf bars from it. Where Filpas matches one
' exact value, the A/B counts across the ten grade rows choose which entry numbers go into the
' ltu12 slots. The list selection handler parses the chosen item into shared fields, such as Fbs,
' Frs and simekiri, before calling the loading and display routines that read them.
Option Strict Off
Imports System

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Sub 色カラー2()
        ' Any failing statement, such as a Substring past the end of a short text, is skipped and
        ' the next one runs, so a partial run keeps the colours already set.
        On Error Resume Next
        Dim R1(6) As Integer
        Dim LRm(6) As String
        Dim LRh(6) As String
        Dim Kk() As Single
        ' R4 holds the rank of each entry for whichever row is being processed and is refilled by
        ' every block; index 0 is never used.
        Dim R4(6), R5(6) As Integer
        Dim SSt() As String
        Dim XS() As Single, Xc() As Single

        For i = 1 To 8
        Next i
        ' Nothing is coloured when the first lhnj entry is blank.
        If lhnj(1).Text = "" Then
            Exit Sub
        End If



        ' Blank times get a placeholder so they still take part in the comparison; "2:50.0" sorts
        ' after any time that starts with "1".
        For i = 1 To 6
            LRm(i) = lstim(i).Text
            If LRm(i) = "" Then
                LRm(i) = "2:50.0"
            End If
        Next i
        ' A rank is 1 plus the number of other entries strictly smaller, so ties share a rank. The
        ' comparison is on text, so "1:48.5" ranks above "1:49.0".
        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                If LRm(i) > LRm(ii) Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        For i = 1 To 6

            ' Only entries with their own text are coloured, so placeholder entries stay
            ' uncoloured even when they rank.
            If lstim(i).Text <> "" Then
                If R4(i) = 1 Then
                    lstim(i).BackColor = System.Drawing.Color.Yellow
                End If
                If R4(i) = 2 Then
                    lstim(i).BackColor = System.Drawing.Color.Green
                End If
                If R4(i) = 6 Then
                    lstim(i).BackColor = System.Drawing.Color.Black
                End If
            End If
        Next

        For i = 1 To 6
            R4(i) = 0
        Next i

        ' Same ranking as lstim, with "2:00:00" as the placeholder for blanks.
        For i = 1 To 6
            LRh(i) = lhstim(i).Text
            If LRh(i) = "" Then
                LRh(i) = "2:00:00"
            End If
        Next i
        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                If LRh(i) > LRh(ii) Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        For i = 1 To 6

            If lhstim(i).Text <> "" Then
                If R4(i) = 1 Then
                    lhstim(i).BackColor = System.Drawing.Color.Yellow
                End If
                If R4(i) = 2 Then
                    lhstim(i).BackColor = System.Drawing.Color.Green
                End If
                If R4(i) = 6 Then
                    lhstim(i).BackColor = System.Drawing.Color.Black
                End If
            End If
        Next


        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                ' Compared as text, not as numbers, and blank entries are not counted against
                ' others. A blank entry gets a rank but is not coloured below.
                If lhnj(i).Text > lhnj(ii).Text And lhnj(ii).Text <> "" Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        For i = 1 To 6
            If lhnj(i).Text <> "" Then

                ' Ranks 1 to 3 also write A, B and C into ltu10, which the Filpas block counts
                ' later.
                If R4(i) = 1 Then
                    lhnj(i).BackColor = System.Drawing.Color.Yellow
                    ltu10(i).Text = "A"
                    ltu10(i).BackColor = System.Drawing.Color.Yellow

                End If
                If R4(i) = 2 Then
                    lhnj(i).BackColor = System.Drawing.Color.Green
                    ltu10(i).Text = "B"
                    ltu10(i).BackColor = System.Drawing.Color.Green
                End If
                If R4(i) = 3 Then
                    ltu10(i).Text = "C"
                End If

                If R4(i) = 6 Then
                    lhnj(i).BackColor = System.Drawing.Color.Black

                End If
            End If
        Next

        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                ' Same text ranking as lhnj, but only colours and no grade letters.
                If lhtj(i).Text > lhtj(ii).Text And lhtj(ii).Text <> "" Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i

        For i = 1 To 6
            If lhtj(i).Text <> "" Then

                If R4(i) = 1 Then
                    lhtj(i).BackColor = System.Drawing.Color.Yellow
                End If
                If R4(i) = 2 Then
                    lhtj(i).BackColor = System.Drawing.Color.Green
                End If

                If R4(i) = 6 Then
                    lhtj(i).BackColor = System.Drawing.Color.Black
                End If
            End If
        Next
        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                ' This ranking is not used: R4 is refilled from lsetm before any read.
                If Val(lsu(i).Text) < Val(lsu(ii).Text) Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        ReDim Xc(6)
        ReDim XS(6)
        ReDim Kk(66)
        For i = 1 To 6
            ' Characters 2 to 5 of the time give the seconds, e.g. "1:48.5" gives 48.5, and 60 is
            ' added below for 108.5 seconds in total.
            XS(i) = CSng(lhstim(i).Text.Substring(2, 4))
        Next i
        For i = 1 To 6
            Xc(i) = (60 + XS(i))
        Next i

        For i = 1 To 6
            ' The lhnj and ltt arrays differ in base: ltt starts at index 0, hence i - 1. With
            ' 108.5, 6.8 and 6.7 the result is 108.5 × 6.8 / 6.7 ≈ 110.12 seconds.
            Kk(i) = Xc(i) * Val(lhnj(i).Text) / Val(ltt(i - 1).Text)
        Next i
        For i = 1 To 6
            If lhnj(i).Text <> "" And lhstim(i).Text <> "" Then
                ' The value is written back in minute form: 110.12 - 60 = 50.12 gives "1:50.1".
                ' Entries missing either text keep their old lsetm text.
                lsetm(i).Text = "1:" & String.Format("{0:00.0}", Kk(i) - 60)
            End If
        Next i
        For i = 1 To 6
            LRh(i) = lsetm(i).Text
            If LRh(i) = "" Then
                LRh(i) = "2:00:00"
            End If
        Next i
        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                ' Text ranking of the derived times, smallest first, with "2:00:00" for blanks as
                ' before.
                If LRh(i) > LRh(ii) Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        For i = 1 To 6

            If lsetm(i).Text <> "" Then
                If R4(i) = 1 Then
                    lsetm(i).BackColor = System.Drawing.Color.Yellow
                End If
                If R4(i) = 2 Then
                    lsetm(i).BackColor = System.Drawing.Color.Green
                End If
                If R4(i) = 6 Then
                    lsetm(i).BackColor = System.Drawing.Color.Black
                End If
            End If
        Next
        For i = 1 To 6
            ' The bar grows as the derived seconds fall: "1:50.1" gives (60 - 50.1) × 20 + 100 =
            ' 298 pixels.
            lgg(i).Width = (60 - Val(lsetm(i).Text.Substring(2, 4))) * 20 + 100

        Next
        For i = 1 To 6
            ' lgf is placed at the right end of its bar, so it must follow the width step.
            lgf(i).Left = lgg(i).Width
        Next

        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                ' Here the larger number ranks first: for values 3, 5, 5, 2, 1, 4 both 5s rank 1,
                ' 4 ranks 3 and 3 ranks 4, so no entry gets rank 2 or B.
                If Val(lsu(i).Text) < Val(lsu(ii).Text) Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        For i = 1 To 6

            If lsu(i).Text <> "" Then
                If R4(i) = 1 Then
                    lsu(i).BackColor = System.Drawing.Color.Yellow
                    ltu1(i).Text = "A"
                    ltu1(i).BackColor = System.Drawing.Color.Yellow

                End If
                If R4(i) = 2 Then
                    lsu(i).BackColor = System.Drawing.Color.Green
                    ltu1(i).Text = "B"
                    ltu1(i).BackColor = System.Drawing.Color.Green
                End If
                If R4(i) = 3 Then
                    ltu1(i).Text = "C"

                End If
            End If
        Next
        For i = 1 To 6
            R4(i) = 0
        Next i

        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                ' Same larger-first ranking for lts, with grades in ltu3; rank 3 writes a
                ' lower-case "c".
                If Val(lts(i).Text) < Val(lts(ii).Text) Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        For i = 1 To 6

            If lts(i).Text <> "" Then
                If R4(i) = 1 Then
                    lts(i).BackColor = System.Drawing.Color.Yellow
                    ltu3(i).Text = "A"
                    ltu3(i).BackColor = System.Drawing.Color.Yellow
                End If
                If R4(i) = 2 Then
                    lts(i).BackColor = System.Drawing.Color.Green
                    ltu3(i).Text = "B"
                    ltu3(i).BackColor = System.Drawing.Color.Green
                End If
                If R4(i) = 3 Then
                    ltu3(i).Text = "c"

                End If
            End If
        Next

        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                ' Larger-first ranking for lssu; lssu2 is coloured in step with lssu.
                If Val(lssu(i).Text) < Val(lssu(ii).Text) Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        For i = 1 To 6

            If lssu(i).Text <> "" Then
                If R4(i) = 1 Then
                    lssu(i).BackColor = System.Drawing.Color.Yellow
                    lssu2(i).BackColor = System.Drawing.Color.Yellow
                    ltu2(i).Text = "A"
                    ltu2(i).BackColor = System.Drawing.Color.Yellow
                End If
                If R4(i) = 2 Then
                    ltu2(i).Text = "B"
                    lssu(i).BackColor = System.Drawing.Color.Green
                    lssu2(i).BackColor = System.Drawing.Color.Green
                    ltu2(i).BackColor = System.Drawing.Color.Green
                End If
                If R4(i) = 3 Then
                    ltu2(i).Text = "c"

                End If
            End If
        Next


        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                ' lt2, lt3 and lt1 start at index 0, so each entry is read at i - 1. These rows
                ' get colours only.
                If Val(lt2(i - 1).Text) < Val(lt2(ii - 1).Text) Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        For i = 1 To 6
            If lt2(i - 1).Text <> "" Then
                If R4(i) = 1 Then
                    lt2(i - 1).BackColor = System.Drawing.Color.Yellow
                End If
                If R4(i) = 2 Then
                    lt2(i - 1).BackColor = System.Drawing.Color.Green

                End If
            End If
        Next

        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                If Val(lt3(i - 1).Text) < Val(lt3(ii - 1).Text) Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        For i = 1 To 6
            If lt3(i - 1).Text <> "" Then
                If R4(i) = 1 Then
                    lt3(i - 1).BackColor = System.Drawing.Color.Yellow
                End If
                If R4(i) = 2 Then
                    lt3(i - 1).BackColor = System.Drawing.Color.Green
                End If
            End If
        Next

        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                If Val(lt1(i - 1).Text) < Val(lt1(ii - 1).Text) Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        For i = 1 To 6
            If lt1(i - 1).Text <> "" Then
                If R4(i) = 1 Then
                    lt1(i - 1).BackColor = System.Drawing.Color.Yellow
                End If
                If R4(i) = 2 Then
                    lt1(i - 1).BackColor = System.Drawing.Color.Green
                End If
            End If
        Next
        For i = 1 To 6
            ' Any value of 1 or more turns the label red with white text.
            If Val(lfk(i).Text) >= 1 Then
                lfk(i).BackColor = Color.Red
                lfk(i).ForeColor = Color.White
            End If

            ' These checks match full-width digit characters, so half-width "1" or "2" gets no
            ' colour.
            If lznt(i).Text = "１" Then
                lznt(i).BackColor = System.Drawing.Color.Yellow
            End If
            If lznt(i).Text = "２" Then
                lznt(i).BackColor = System.Drawing.Color.Green
            End If
        Next
        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                ' Larger-first ranking for lmo. Grades are gated on lt1 having text, not on lmo
                ' itself.
                If Val(lmo(i).Text) < Val(lmo(ii).Text) Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        For i = 1 To 6

            If lt1(i - 1).Text <> "" Then
                If R4(i) = 1 Then
                    lmo(i).BackColor = System.Drawing.Color.Yellow
                    ltu5(i).Text = "A"
                    ltu5(i).BackColor = System.Drawing.Color.Yellow
                End If
                If R4(i) = 2 Then
                    lmo(i).BackColor = System.Drawing.Color.Green
                    ltu5(i).Text = "B"
                    ltu5(i).BackColor = System.Drawing.Color.Green
                End If
                If R4(i) = 3 Then
                    ltu5(i).Text = "C"

                End If
            End If
        Next

        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                ' Same as lmo, for lfn with grades in ltu6.
                If Val(lfn(i).Text) < Val(lfn(ii).Text) Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        For i = 1 To 6

            If lt1(i - 1).Text <> "" Then
                If R4(i) = 1 Then
                    lfn(i).BackColor = System.Drawing.Color.Yellow
                    ltu6(i).Text = "A"
                    ltu6(i).BackColor = System.Drawing.Color.Yellow

                End If
                If R4(i) = 2 Then
                    lfn(i).BackColor = System.Drawing.Color.Green
                    ltu6(i).Text = "B"
                    ltu6(i).BackColor = System.Drawing.Color.Green
                End If
                If R4(i) = 3 Then
                    ltu6(i).Text = "C"

                End If
            End If
        Next


        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                ' Smaller-first ranking: the comparison is reversed, so the lowest value gets rank
                ' 1.
                If Val(lhst1(i).Text) > Val(lhst1(ii).Text) Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        For i = 1 To 6

            If lt1(i - 1).Text <> "" Then
                If R4(i) = 1 Then
                    lhst1(i).BackColor = System.Drawing.Color.Yellow
                    ltu7(i).Text = "A"
                    ltu7(i).BackColor = System.Drawing.Color.Yellow

                End If
                If R4(i) = 2 Then
                    lhst1(i).BackColor = System.Drawing.Color.Green
                    ltu7(i).Text = "B"
                    ltu7(i).BackColor = System.Drawing.Color.Green

                End If
                If R4(i) = 3 Then
                    ltu7(i).Text = "C"

                End If
            End If
        Next
        ' This row is ranked only when the first entry's text does not start with "N", and then
        ' smallest first like lhst1.
        If lhst2(1).Text.Substring(0, 1) <> "N" Then
            For i = 1 To 6
                R4(i) = 1
                For ii = 1 To 6
                    If Val(lhst2(i).Text) > Val(lhst2(ii).Text) Then
                        R4(i) = R4(i) + 1
                    End If
                Next ii
            Next i
            For i = 1 To 6

                If lt1(i - 1).Text <> "" Then
                    If R4(i) = 1 Then
                        lhst2(i).BackColor = System.Drawing.Color.Yellow
                        ltu8(i).Text = "A"
                        ltu8(i).BackColor = System.Drawing.Color.Yellow

                    End If
                    If R4(i) = 2 Then
                        lhst2(i).BackColor = System.Drawing.Color.Green
                        ltu8(i).Text = "B"
                        ltu8(i).BackColor = System.Drawing.Color.Green

                    End If
                    If R4(i) = 3 Then
                        ltu8(i).Text = "C"

                    End If
                End If
            Next
        End If
        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                ' Larger-first ranking; ltu4 grades are written for every entry, with no check for
                ' blank text.
                If Val(ldmt(i).Text) < Val(ldmt(ii).Text) Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        For i = 1 To 6

            If R4(i) = 1 Then
                ltu4(i).Text = "A"
                ltu4(i).BackColor = System.Drawing.Color.Yellow

            End If
            If R4(i) = 2 Then
                ltu4(i).BackColor = System.Drawing.Color.Green
                ltu4(i).Text = "B"

            End If
            If R4(i) = 3 Then
                ltu4(i).Text = "C"

            End If
        Next
        ReDim SSt(6)
        For i = 1 To 6
            ' A leading "F" makes the value negative: for "F.05", characters 2 and 3 give "-05",
            ' or -5. Other texts use characters 1 and 2.
            If lcns(i).Text.Substring(0, 1) = "F" Then
                SSt(i) = "-" & lcns(i).Text.Substring(2, 2)
            Else
                SSt(i) = lcns(i).Text.Substring(1, 2)
            End If
        Next i
        For i = 1 To 6
            R4(i) = 1
            For ii = 1 To 6
                ' Smallest first, so a negative value ranks ahead of any positive one.
                If Val(SSt(i)) > Val(SSt(ii)) Then
                    R4(i) = R4(i) + 1
                End If
            Next ii
        Next i
        For i = 1 To 6
            If R4(i) = 1 Then
                ltu9(i).Text = "A"
                ltu9(i).BackColor = System.Drawing.Color.Yellow

            End If
            If R4(i) = 2 Then
                ltu9(i).BackColor = System.Drawing.Color.Green
                ltu9(i).Text = "B"


            End If
            If R4(i) = 3 Then
                ltu9(i).Text = "C"
            End If
        Next
        ' Runs only when Filpas holds this exact text.
        If Filpas = "x9999ppx" Then
            Dim Ri(6), AR, BR, CR, n5, n34, s34, s12 As Integer

            ' Ri counts, per entry, how many of the ten grade rows gave it A or B, from 0 to 10. A
            ' lower-case "c" or "C" adds nothing.
            For i = 1 To 6
                If ltu1(i).Text = "A" Or ltu1(i).Text = "B" Then
                    Ri(i) = Ri(i) + 1
                End If
                If ltu2(i).Text = "A" Or ltu2(i).Text = "B" Then
                    Ri(i) = Ri(i) + 1
                End If
                If ltu3(i).Text = "A" Or ltu3(i).Text = "B" Then
                    Ri(i) = Ri(i) + 1
                End If
                If ltu4(i).Text = "A" Or ltu4(i).Text = "B" Then
                    Ri(i) = Ri(i) + 1
                End If
                If ltu5(i).Text = "A" Or ltu5(i).Text = "B" Then
                    Ri(i) = Ri(i) + 1
                End If
                If ltu6(i).Text = "A" Or ltu6(i).Text = "B" Then
                    Ri(i) = Ri(i) + 1
                End If
                If ltu7(i).Text = "A" Or ltu7(i).Text = "B" Then
                    Ri(i) = Ri(i) + 1
                End If

                If ltu8(i).Text = "A" Or ltu8(i).Text = "B" Then
                    Ri(i) = Ri(i) + 1
                End If
                If ltu9(i).Text = "A" Or ltu9(i).Text = "B" Then
                    Ri(i) = Ri(i) + 1
                End If
                If ltu10(i).Text = "A" Or ltu10(i).Text = "B" Then
                    Ri(i) = Ri(i) + 1
                End If
            Next
            AR = 0
            BR = 0
            CR = 0
            n5 = 0
            n34 = 0
            For i = 1 To 6
                ' n5 stops at 3, the same limit AR keeps below, so s34 never points past the slots
                ' used for those entries.
                If Ri(i) >= 5 And n5 < 3 Then
                    n5 = n5 + 1
                End If
                If Ri(i) = 4 Or Ri(i) = 3 Then
                    n34 = n34 + 1
                End If
            Next
            ' Example: Ri of 6, 5, 3, 4, 1, 0 gives n5 = 2, n34 = 2, s34 = 2 and s12 = 4. Entries
            ' 1 to 5 then go to ltu12(1) to ltu12(5), and entry 6 gets none.
            s34 = Math.Max(2, n5)
            s12 = Math.Max(4, s34 + n34)
            ' Racers with five or more A/B grades fill ltu12(1) to ltu12(3), and at most three are
            ' taken. Racers with 3 or 4 are written from ltu12(3) on, and racers with 1 or 2 from
            ' ltu12(5) on, in racer order, each group after the slots used above it. A racer with
            ' 0 gets no slot.
            For i = 1 To 6
                ' Once three entries have been placed, later entries with five or more are left
                ' out.
                If AR < 3 Then
                    If Ri(i) >= 5 Then
                        AR = AR + 1

                        ltu12(AR).Text = CStr(i)
                    End If
                End If
                If Ri(i) = 4 Or Ri(i) = 3 Then
                    If Ri(i) = 3 Or Ri(i) = 4 Then
                        BR = BR + 1
                        ltu12(s34 + BR).Text = CStr(i)
                    End If


                    If BR = 1 Then
                        ltu12(s34 + BR).Text = CStr(i)
                    End If
                    If BR = 2 Then

                    End If
                End If
                ' CR counts from 1, so the first entry of this group goes to slot s12 + 1.
                If Ri(i) = 1 Or Ri(i) = 2 Then
                    If Ri(i) = 2 Or Ri(i) = 1 Then
                        CR = CR + 1
                        ltu12(s12 + CR).Text = CStr(i)
                    End If
                End If
            Next

        End If

    End Sub

    Private Sub ListBox4_Click(sender As Object, e As System.EventArgs) Handles ListBox4.Click

    End Sub

    ''' <summary>
    ''' Any key pressed in the list starts Timer1.
    ''' </summary>
    Private Sub ListBox4_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ListBox4.KeyDown
        Timer1.Start()

    End Sub

    Private Sub ListBox4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ListBox4.KeyPress

    End Sub

    ''' <summary>
    ''' Shared by both list boxes; sender is late-bound, which Option Strict Off allows, and the
    ''' item's text is read by position.
    ''' </summary>
    Private Sub ListBox4_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListBox4.SelectedIndexChanged, ListBox1.SelectedIndexChanged
        On Error Resume Next
        Cursor.Current = Cursors.WaitCursor



        Timer1.Start()
        ' Resets the shared state before the new item's values are loaded, so no value from the
        ' previous item remains in the fields it reads.
        ryomu = 1
        ozgurafu = 1
        Fbs = ""
        Frs = ""
        filbs = ""
        Filbc = ""
        Filrs = ""
        Panel10.Left = 331
        ' Zero-padded "HH:mm" text, so comparing it with "08:00" and with simekiri as strings
        ' follows clock order.
        tm = Format(Now, "HH:mm")
        stcn = 0
        ozc = 0


        ' Both rows start hidden for each new item.
        For i = 1 To 6
            lhst1(i).Visible = False
            lhst2(i).Visible = False

        Next
        Button12.Text = "スタート"
        ' The list item is parsed by fixed position: characters 6 and 7 go to Fbs and filbs,
        ' characters 10 and 11 go to Frs and Filrs, and the start time, characters 0 to 4, to
        ' simekiri.
        Fbs = sender.Text.Substring(6, 2)
        Frs = sender.Text.Substring(10, 2)
        simekiri = sender.Text.Substring(0, 5)

        filbs = sender.Text.Substring(6, 2)
        Filrs = sender.Text.Substring(10, 2)
        Label573.Text = Fbs
        Label572.Text = Frs
        Label1271.Text = Fbs
        Label1269.Text = Frs

        クリス()
        Label436.Text = ""
        Label435.Text = ""

        disp()

        選手データ読む()
        単コピー()
        ' The extra loads run only after 08:00. ozu and ozu3 run only before the simekiri time and
        ' while zen is 0.
        If tm > "08:00" Then
            Timer1.Start()
            If zen = 0 Then 直前情報()
            ozgurafu = 1
            If tm < simekiri And zen = 0 Then

                ozu()
                ozu3()

            End If
            If Len(sender.Text) > 40 Then
            End If

            If zen = 0 Then レース結果()

            deme()
        End If
        色カラー()
        If Label652.Text = "" Then
            yosoku()
        End If
        kensaku = 0

        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Copies six label texts into a second set of labels. 単コピー runs after 選手データ読む, as in the
    ''' handler above.
    ''' </summary>
    Public Sub 単コピー()
        Label856.Text = Label387.Text
        Label844.Text = Label429.Text
        Label854.Text = Label430.Text
        Label853.Text = Label431.Text
        Label845.Text = Label432.Text
        Label855.Text = Label433.Text
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        Cursor.Current = Cursors.WaitCursor
        Dim Aa As String = Fbs



        ' Int turns the two-character Fbs into a number, so "05" gives 5, which is appended to the
        ' address. The page opens through the system's default handler.
        System.Diagnostics.Process.Start("https://live.boatcast.jp/boatcastpc/index.php?tpl=" & Int(Fbs))
    End Sub

    Private Sub Label576_Click(sender As Object, e As System.EventArgs)

    End Sub
End Class
