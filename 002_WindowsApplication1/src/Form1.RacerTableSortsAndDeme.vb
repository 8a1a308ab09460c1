' Sorts a table of entries and switches which panel of the form is showing. The table lives in
' thirteen parallel string arrays, indexed from 1 up to the count shown in Label857. Each of the
' five sort links compares one column with Val and runs an exchange sort. That sort swaps the
' whole row across every array so the columns stay aligned, then rebuilds ListBox19 from the
' reordered arrays. The panel handlers hide a fixed set of panels before showing one, and two of
' them then call deme after Panel28 has been made visible.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Orders rows by dcst ascending with an exchange sort: for each position i, every later row j
    ''' with a smaller value is swapped into i, so after pass i that slot holds the smallest
    ''' remaining value. For example, dcst 5,2,9 becomes 2,5,9 when i=1 swaps the first two, and no
    ''' later pair swaps. Equal values are never swapped because the test is strict, but row order
    ''' among ties can still change as other rows move past them.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        ' CInt throws if Label857 does not hold a whole number. A count of 0 skips both loops and
        ' only clears the list. Every array needs at least l+1 slots, since index 0 is never used.
        Dim l As Integer = CInt(Label857.Text)
        For i = 1 To l
            For j = i + 1 To l
                ' Val reads only the leading number and gives 0 for blank or non-numeric text, so
                ' such rows come before all positive values in this ascending order.
                If Val(dcst(i)) > Val(dcst(j)) Then
                    ' All thirteen arrays must swap together; leaving one out would attach that
                    ' column to the wrong row in the list and in every later sort.
                    Dim w1 As String = cod(i)
                    cod(i) = cod(j)
                    cod(j) = w1
                    Dim w5 As String = dsu1(i)
                    dsu1(i) = dsu1(j)
                    dsu1(j) = w5
                    Dim w2 As String = dna(i)
                    dna(i) = dna(j)
                    dna(j) = w2
                    Dim w6 As String = dsu2(i)
                    dsu2(i) = dsu2(j)
                    dsu2(j) = w6
                    Dim w7 As String = dsu3(i)
                    dsu3(i) = dsu3(j)
                    dsu3(j) = w7
                    Dim w8 As String = dkyu(i)
                    dkyu(i) = dkyu(j)
                    dkyu(j) = w8
                    Dim w3 As String = dmo(i)
                    dmo(i) = dmo(j)
                    dmo(j) = w3
                    Dim w9 As String = dfn(i)
                    dfn(i) = dfn(j)
                    dfn(j) = w9
                    Dim w10 As String = dst(i)
                    dst(i) = dst(j)
                    dst(j) = w10
                    Dim w11 As String = dcst(i)
                    dcst(i) = dcst(j)
                    dcst(j) = w11
                    Dim w12 As String = dhtn(i)
                    dhtn(i) = dhtn(j)
                    dhtn(j) = w12
                    Dim w4 As String = dhtm(i)
                    dhtm(i) = dhtm(j)
                    dhtm(j) = w4
                    Dim w As String = dse(i)
                    dse(i) = dse(j)
                    dse(j) = w
                End If
            Next
        Next
        ' The list is cleared and refilled from the arrays, so it always shows the arrays' current
        ' order rather than the previous display.
        ListBox19.Items.Clear()
        For m = 1 To l
            ' LSet pads or cuts dna to exactly 7 characters so the columns after it line up. No
            ' space is added after it, so dkyu follows those 7 characters directly.
            ListBox19.Items.Add(cod(m) & " " & LSet(dna(m), 7) & dkyu(m) & " " & dsu1(m) & " " & dsu2(m) & " " & dsu3(m) & " " & dmo(m) & " " & dfn(m) & " " & dst(m) & " " & dcst(m) & " " & dhtn(m) & " " & dhtm(m) & " " & dse(m))
        Next m


    End Sub

    ''' <summary>
    ''' Same exchange sort, keyed on dst ascending. The swap block and the list line are identical
    ''' in all five sorts, so a column added to one must be added to each of them.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        Dim l As Integer = CInt(Label857.Text)
        For i = 1 To l
            For j = i + 1 To l
                ' With Val, "10" sorts after "9" because the numbers are compared, not the text.
                If Val(dst(i)) > Val(dst(j)) Then
                    Dim w1 As String = cod(i)
                    cod(i) = cod(j)
                    cod(j) = w1
                    Dim w5 As String = dsu1(i)
                    dsu1(i) = dsu1(j)
                    dsu1(j) = w5
                    Dim w2 As String = dna(i)
                    dna(i) = dna(j)
                    dna(j) = w2
                    Dim w6 As String = dsu2(i)
                    dsu2(i) = dsu2(j)
                    dsu2(j) = w6
                    Dim w7 As String = dsu3(i)
                    dsu3(i) = dsu3(j)
                    dsu3(j) = w7
                    Dim w8 As String = dkyu(i)
                    dkyu(i) = dkyu(j)
                    dkyu(j) = w8
                    Dim w3 As String = dmo(i)
                    dmo(i) = dmo(j)
                    dmo(j) = w3
                    Dim w9 As String = dfn(i)
                    dfn(i) = dfn(j)
                    dfn(j) = w9
                    Dim w10 As String = dst(i)
                    dst(i) = dst(j)
                    dst(j) = w10
                    Dim w11 As String = dcst(i)
                    dcst(i) = dcst(j)
                    dcst(j) = w11
                    Dim w12 As String = dhtn(i)
                    dhtn(i) = dhtn(j)
                    dhtn(j) = w12
                    Dim w4 As String = dhtm(i)
                    dhtm(i) = dhtm(j)
                    dhtm(j) = w4
                    Dim w As String = dse(i)
                    dse(i) = dse(j)
                    dse(j) = w
                End If
            Next
        Next
        ListBox19.Items.Clear()
        For m = 1 To l
            ListBox19.Items.Add(cod(m) & " " & LSet(dna(m), 7) & dkyu(m) & " " & dsu1(m) & " " & dsu2(m) & " " & dsu3(m) & " " & dmo(m) & " " & dfn(m) & " " & dst(m) & " " & dcst(m) & " " & dhtn(m) & " " & dhtm(m) & " " & dse(m))

        Next m


    End Sub

    ''' <summary>
    ''' Descending order: the test uses &lt;, so the larger dfn moves forward. For example, 3,8,1
    ''' becomes 8,3,1 after i=1 swaps the first two. Blank or non-numeric fields read as 0 and end
    ''' up last.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Dim l As Integer = CInt(Label857.Text)
        For i = 1 To l
            For j = i + 1 To l
                If Val(dfn(i)) < Val(dfn(j)) Then
                    Dim w1 As String = cod(i)
                    cod(i) = cod(j)
                    cod(j) = w1
                    Dim w5 As String = dsu1(i)
                    dsu1(i) = dsu1(j)
                    dsu1(j) = w5
                    Dim w2 As String = dna(i)
                    dna(i) = dna(j)
                    dna(j) = w2
                    Dim w6 As String = dsu2(i)
                    dsu2(i) = dsu2(j)
                    dsu2(j) = w6
                    Dim w7 As String = dsu3(i)
                    dsu3(i) = dsu3(j)
                    dsu3(j) = w7
                    Dim w8 As String = dkyu(i)
                    dkyu(i) = dkyu(j)
                    dkyu(j) = w8
                    Dim w3 As String = dmo(i)
                    dmo(i) = dmo(j)
                    dmo(j) = w3
                    Dim w9 As String = dfn(i)
                    dfn(i) = dfn(j)
                    dfn(j) = w9
                    Dim w10 As String = dst(i)
                    dst(i) = dst(j)
                    dst(j) = w10
                    Dim w11 As String = dcst(i)
                    dcst(i) = dcst(j)
                    dcst(j) = w11
                    Dim w12 As String = dhtn(i)
                    dhtn(i) = dhtn(j)
                    dhtn(j) = w12
                    Dim w4 As String = dhtm(i)
                    dhtm(i) = dhtm(j)
                    dhtm(j) = w4
                    Dim w As String = dse(i)
                    dse(i) = dse(j)
                    dse(j) = w
                End If
            Next
        Next
        ListBox19.Items.Clear()
        For m = 1 To l
            ListBox19.Items.Add(cod(m) & " " & LSet(dna(m), 7) & dkyu(m) & " " & dsu1(m) & " " & dsu2(m) & " " & dsu3(m) & " " & dmo(m) & " " & dfn(m) & " " & dst(m) & " " & dcst(m) & " " & dhtn(m) & " " & dhtm(m) & " " & dse(m))

        Next m


    End Sub


    ''' <summary>
    ''' Same exchange sort, keyed on dhtn ascending.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        Dim l As Integer = CInt(Label857.Text)
        For i = 1 To l
            For j = i + 1 To l
                If Val(dhtn(i)) > Val(dhtn(j)) Then
                    Dim w1 As String = cod(i)
                    cod(i) = cod(j)
                    cod(j) = w1
                    Dim w5 As String = dsu1(i)
                    dsu1(i) = dsu1(j)
                    dsu1(j) = w5
                    Dim w2 As String = dna(i)
                    dna(i) = dna(j)
                    dna(j) = w2
                    Dim w6 As String = dsu2(i)
                    dsu2(i) = dsu2(j)
                    dsu2(j) = w6
                    Dim w7 As String = dsu3(i)
                    dsu3(i) = dsu3(j)
                    dsu3(j) = w7
                    Dim w8 As String = dkyu(i)
                    dkyu(i) = dkyu(j)
                    dkyu(j) = w8
                    Dim w3 As String = dmo(i)
                    dmo(i) = dmo(j)
                    dmo(j) = w3
                    Dim w9 As String = dfn(i)
                    dfn(i) = dfn(j)
                    dfn(j) = w9
                    Dim w10 As String = dst(i)
                    dst(i) = dst(j)
                    dst(j) = w10
                    Dim w11 As String = dcst(i)
                    dcst(i) = dcst(j)
                    dcst(j) = w11
                    Dim w12 As String = dhtn(i)
                    dhtn(i) = dhtn(j)
                    dhtn(j) = w12
                    Dim w4 As String = dhtm(i)
                    dhtm(i) = dhtm(j)
                    dhtm(j) = w4
                    Dim w As String = dse(i)
                    dse(i) = dse(j)
                    dse(j) = w
                End If
            Next
        Next
        ListBox19.Items.Clear()
        For m = 1 To l
            ListBox19.Items.Add(cod(m) & " " & LSet(dna(m), 7) & dkyu(m) & " " & dsu1(m) & " " & dsu2(m) & " " & dsu3(m) & " " & dmo(m) & " " & dfn(m) & " " & dst(m) & " " & dcst(m) & " " & dhtn(m) & " " & dhtm(m) & " " & dse(m))

        Next m

    End Sub

    Private Sub LinkLabel11_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        ' rt has indices 0 to 72, so a count above 72 in Label857 raises an index error on the
        ' first comparison that reaches past it.
        Dim rt(72) As String
        Dim l As Integer = CInt(Label857.Text)

        For i = 1 To l
            For j = i + 1 To l
                ' Only a value of exactly six spaces counts as blank here and is given "3:00:00".
                ' The key is rebuilt for both i and j on every comparison because rows move after
                ' a swap and rt itself is never swapped.
                If dhtm(i) = "      " Then
                    rt(i) = "3:00:00"
                Else
                    rt(i) = dhtm(i)
                End If
                If dhtm(j) = "      " Then
                    rt(j) = "3:00:00"
                Else
                    rt(j) = dhtm(j)
                End If
                ' Val stops at the first colon, so only the part before it is compared. "3:00:00"
                ' counts as 3 and "2:59:59" as 2, which places blanks after every value whose
                ' leading number is below 3.
                If Val(rt(i)) > Val(rt(j)) Then
                    Dim w As String = cod(i)
                    cod(i) = cod(j)
                    cod(j) = w
                    Dim w5 As String = dsu1(i)
                    dsu1(i) = dsu1(j)
                    dsu1(j) = w5
                    Dim w2 As String = dna(i)
                    dna(i) = dna(j)
                    dna(j) = w2
                    Dim w6 As String = dsu2(i)
                    dsu2(i) = dsu2(j)
                    dsu2(j) = w6
                    Dim w7 As String = dsu3(i)
                    dsu3(i) = dsu3(j)
                    dsu3(j) = w7
                    Dim w8 As String = dkyu(i)
                    dkyu(i) = dkyu(j)
                    dkyu(j) = w8
                    Dim w3 As String = dmo(i)
                    dmo(i) = dmo(j)
                    dmo(j) = w3
                    Dim w9 As String = dfn(i)
                    dfn(i) = dfn(j)
                    dfn(j) = w9
                    Dim w10 As String = dst(i)
                    dst(i) = dst(j)
                    dst(j) = w10
                    Dim w11 As String = dcst(i)
                    dcst(i) = dcst(j)
                    dcst(j) = w11
                    Dim w12 As String = dhtn(i)
                    dhtn(i) = dhtn(j)
                    dhtn(j) = w12
                    Dim w4 As String = dhtm(i)
                    dhtm(i) = dhtm(j)
                    dhtm(j) = w4
                    Dim w13 As String = dse(i)
                    dse(i) = dse(j)
                    dse(j) = w13
                End If
            Next
        Next
        ' Rebuilds the list in the new order, using the same column layout as the other sorts.
        ListBox19.Items.Clear()
        For m = 1 To l
            ListBox19.Items.Add(cod(m) & " " & LSet(dna(m), 7) & dkyu(m) & " " & dsu1(m) & " " & dsu2(m) & " " & dsu3(m) & " " & dmo(m) & " " & dfn(m) & " " & dst(m) & " " & dcst(m) & " " & dhtn(m) & " " & dhtm(m) & " " & dse(m))

        Next m


    End Sub

    ''' <summary>
    ''' Clicking this link takes no action.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked

    End Sub

    ''' <summary>
    ''' Hides ten panels, then shows Panel28 without moving it. deme runs only after Panel28 is
    ''' visible.
    ''' </summary>
    Private Sub Button33_Click_1(sender As Object, e As EventArgs) Handles Button33.Click
        Panel27.Visible = False
        Panel11.Visible = False
        Panel23.Visible = False
        Panel22.Visible = False
        Panel6.Visible = False
        Panel7.Visible = False
        Panel9.Visible = False
        Panel13.Visible = False
        Panel21.Visible = False
        Panel19.Visible = False
        Panel28.Visible = True
        deme()
    End Sub

    Private Sub Label867_Click(sender As Object, e As EventArgs) Handles Label867.Click
        ' Fbs must be non-empty. Otherwise a message asks the user to choose a race venue and no
        ' panel changes.
        If Fbs = "" Then
            MsgBox("レース場を選択してください")
            Exit Sub
        End If
        ' Panel23 is hidden before, during and after the list, so it ends hidden whatever its
        ' earlier state.
        Panel23.Visible = False
        Panel27.Visible = False
        Panel11.Visible = False
        Panel23.Visible = False
        Panel22.Visible = False
        Panel6.Visible = False
        Panel7.Visible = False
        Panel9.Visible = False
        Panel13.Visible = False
        Panel21.Visible = False
        Panel19.Visible = False
        Panel23.Visible = False
        Panel28.Visible = True
        ' Places Panel28 at x 0, y 30 before deme runs, which Button33 does not do.
        Panel28.Top = 30
        Panel28.Left = 0
        deme()
    End Sub

    ''' <summary>
    ''' Clicking these labels or painting Panel28 adds nothing beyond the control's default
    ''' behaviour.
    ''' </summary>
    Private Sub Label875_Click(sender As Object, e As EventArgs) Handles Label875.Click

    End Sub

    Private Sub Label876_Click(sender As Object, e As EventArgs) Handles Label876.Click

    End Sub

    Private Sub Panel28_Paint(sender As Object, e As PaintEventArgs) Handles Panel28.Paint

    End Sub

    Private Sub Label1061_Click(sender As Object, e As EventArgs) Handles Label1061.Click

    End Sub

    Private Sub Label1097_Click(sender As Object, e As EventArgs) Handles Label1097.Click

    End Sub

    Private Sub Label1103_Click(sender As Object, e As EventArgs) Handles Label1103.Click

    End Sub

    Private Sub Label1098_Click(sender As Object, e As EventArgs) Handles Label1098.Click

    End Sub

    Private Sub Label1104_Click(sender As Object, e As EventArgs) Handles Label1104.Click

    End Sub

    Private Sub Label1099_Click(sender As Object, e As EventArgs) Handles Label1099.Click

    End Sub

    Private Sub Label1105_Click(sender As Object, e As EventArgs) Handles Label1105.Click

    End Sub

    Private Sub Label1100_Click(sender As Object, e As EventArgs) Handles Label1100.Click

    End Sub

    Private Sub Label1106_Click(sender As Object, e As EventArgs) Handles Label1106.Click

    End Sub

    Private Sub Label1101_Click(sender As Object, e As EventArgs) Handles Label1101.Click

    End Sub

    Private Sub Label1107_Click(sender As Object, e As EventArgs) Handles Label1107.Click

    End Sub

    Private Sub Label435_Click(sender As Object, e As EventArgs) Handles Label435.Click

    End Sub

    ''' <summary>
    ''' Shows Panel23 by itself at x 5, y 30 with a height of 400. Panel28 is hidden here as well,
    ''' so this view replaces the one opened by Button33 or Label867.
    ''' </summary>
    Private Sub Label1221_Click(sender As Object, e As EventArgs) Handles Label1221.Click
        Panel28.Visible = False
        Panel27.Visible = False
        Panel11.Visible = False
        Panel23.Visible = False
        Panel22.Visible = False
        Panel6.Visible = False
        Panel7.Visible = False
        Panel9.Visible = False
        Panel13.Visible = False
        Panel21.Visible = False
        Panel19.Visible = False
        Panel23.Visible = True
        Panel23.Left = 5
        Panel23.Top = 30
        Panel23.Height = 400
    End Sub
End Class
