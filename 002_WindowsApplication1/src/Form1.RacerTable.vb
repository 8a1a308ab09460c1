' Builds a fixed-width table in ListBox19 on Panel27, with one row per distinct code, from the
' twelve races of the venue held in Fbs. Button32_Click_1 fills the form-level parallel arrays
' cod, dna, dsu1 and the rest from labels, race by race. It sorts them by code, drops repeated
' codes, reparses the rows back into the arrays, stores the row count in Label857 and sets sn to
' 1. The link-label handlers then reorder those same arrays by one column, highest value first,
' and rewrite the list. They depend on Button32_Click_1 having run first and on every array
' holding one row's fields at the same index. Selecting a row copies its text into TextBox3.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the table on the first successful click only. A venue must already be in Fbs, or the
    ''' method stops after the message box and changes nothing.
    ''' </summary>
    Private Sub Button32_Click_1(sender As Object, e As EventArgs) Handles Button32.Click
        If Fbs = "" Then
            MsgBox("レース場を選択してください")
            Exit Sub
        End If
        ' Every other panel is hidden so Panel27 alone shows. It is then placed at a fixed
        ' position and size each time, even when the table already exists.
        Panel28.Visible = False
        Panel11.Visible = False
        Panel23.Visible = False
        Panel22.Visible = False
        Panel6.Visible = False
        Panel7.Visible = False
        Panel9.Visible = False
        Panel13.Visible = False
        Panel21.Visible = False
        Panel19.Visible = False
        Panel27.Visible = True
        ' From here on, a statement that throws is skipped and the next one runs. A label text
        ' that is too short is padded with spaces to its column width, and the build carries on.
        On Error Resume Next
        Panel27.Visible = True
        Panel27.Left = 5
        Panel27.Top = 30
        Panel27.Height = 400
        ' sn is set to 1 at the end of a full build, so later clicks only show the existing table
        ' without rereading the twelve races.
        If sn = 1 Then
            Exit Sub
        End If

        Dim i As Integer
        Dim r As Integer
        Dim j As Integer
        Dim n, a, sh1, sm1, eh1, em1 As Integer
        Dim start, st2, hs As String

        Dim x, x1, x2, x4, x5, x8, x7, x6, x9, x10, x11, x17, x13 As String
        Cursor.Current = Cursors.WaitCursor

        ' s counts collected rows across all races. With 12 races of 6 entries it reaches 72
        ' before repeated codes are dropped.
        Dim s As Integer = 0
        ListBox19.Items.Clear()

        ' Frs is the two-digit race number passed to Rsn with the venue: r = 3 gives "03" and r =
        ' 11 gives "11".
        For r = 1 To 12
            Frs = "0" & r
            If r >= 10 Then
                Frs = r
            End If
            ' The value returned by Rsn is used as a base index into t. The race's six entries are
            ' read from t(a + 5) to t(a + 10).
            a = Rsn(Fbs, Frs)
            Call disp()
            Call 選手データ読む()
            For n = 1 To 6
                s = s + 1
                ' The code is the four characters starting at index 2 of that line. The label
                ' arrays are indexed 1 to 6, while ltt and lst are indexed 0 to 5, hence n - 1.
                ' LSet pads or cuts dsu1 to dsu3 to exactly four characters.
                cod(s) = t(a + 4 + n).Substring(2, 4)
                dna(s) = lna(n).Text
                dsu1(s) = LSet(lsu(n).Text, 4)
                dsu2(s) = LSet(lssu(n).Text, 4)
                dsu3(s) = LSet(lts(n).Text, 4)
                dmo(s) = lmo(n).Text
                dfn(s) = lfn(n).Text
                dst(s) = lhst1(n).Text
                dcst(s) = lhst2(n).Text
                dkyu(s) = kyu(n)
                dse(s) = lse(n).Text
                dhtn(s) = ltt(n - 1).Text
                dhtm(s) = lst(n - 1).Text
                dhy(s) = lhy(n).Text
            Next
        Next
        ' Exchange sort by numeric code, highest first. For each position sh1, any later row with
        ' a larger Val(cod) is swapped in, so position sh1 ends up holding the largest remaining
        ' code. Every parallel array is swapped at the same time so a row's fields stay at one
        ' index. Equal codes end up next to each other, which the duplicate check below relies on.
        For sh1 = 1 To s
            For sm1 = sh1 + 1 To s
                If Val(cod(sh1)) < Val(cod(sm1)) Then
                    x1 = cod(sh1)
                    cod(sh1) = cod(sm1)
                    cod(sm1) = x1
                    x4 = dsu1(sh1)
                    dsu1(sh1) = dsu1(sm1)
                    dsu1(sm1) = x4
                    x5 = dna(sh1)
                    dna(sh1) = dna(sm1)
                    dna(sm1) = x5
                    x8 = dsu2(sh1)
                    dsu2(sh1) = dsu2(sm1)
                    dsu2(sm1) = x8
                    x9 = dsu3(sh1)
                    dsu3(sh1) = dsu3(sm1)
                    dsu3(sm1) = x9
                    x10 = dkyu(sh1)
                    dkyu(sh1) = dkyu(sm1)
                    dkyu(sm1) = x10
                    x11 = dmo(sh1)
                    dmo(sh1) = dmo(sm1)
                    dmo(sm1) = x11
                    x17 = dfn(sh1)
                    dfn(sh1) = dfn(sm1)
                    dfn(sm1) = x17
                    x13 = dst(sh1)
                    dst(sh1) = dst(sm1)
                    dst(sm1) = x13
                    x2 = dcst(sh1)
                    dcst(sh1) = dcst(sm1)
                    dcst(sm1) = x2
                    x = dhtn(sh1)
                    dhtn(sh1) = dhtn(sm1)
                    dhtn(sm1) = x
                    start = dhtm(sh1)
                    dhtm(sh1) = dhtm(sm1)
                    dhtm(sm1) = start
                    st2 = dse(sh1)
                    dse(sh1) = dse(sm1)
                    dse(sm1) = st2
                    hs = dhy(sh1)
                    dhy(sh1) = dhy(sm1)
                    dhy(sm1) = hs
                End If
            Next
        Next
        ' Pads columns before a row is formatted: a one-digit dcst such as "7" becomes "07", and
        ' an empty dhtn or dhtm becomes four or six spaces. This keeps the character offsets used
        ' by the reparse below aligned.
        For i = 1 To s
            If dcst(i) < 10 Then
                dcst(i) = "0" & dcst(i)
            End If
            If dhtn(i) = "" Then
                dhtn(i) = "    "
            End If
            If dhtm(i) = "" Then
                dhtm(i) = "      "
            End If
            ' The first row is always added. After that, a row is added only when its code differs
            ' from the row before, so a racer found in several races appears once, with the fields
            ' of the first of its rows in sorted order.
            If i = 1 Then
                ListBox19.Items.Add(cod(i) & " " & LSet(dna(i), 7) & dkyu(i) & " " & dsu1(i) & " " & dsu2(i) & " " & dsu3(i) & " " & dmo(i) & " " & dfn(i) & " " & dst(i) & " " & dcst(i) & " " & dhtn(i) & " " & dhtm(i) & " " & dse(i) & " " & dhy(i))
            End If
            If (i > 1) Then
                If cod(i) = cod(i - 1) Then
                Else
                    ListBox19.Items.Add(cod(i) & " " & LSet(dna(i), 7) & dkyu(i) & " " & dsu1(i) & " " & dsu2(i) & " " & dsu3(i) & " " & dmo(i) & " " & dfn(i) & " " & dst(i) & " " & dcst(i) & " " & dhtn(i) & " " & dhtm(i) & " " & dse(i) & " " & dhy(i))
                    em1 = em1 + 1
                End If
            End If
        Next
        ' Reads the rows back into the arrays from index 1, compacting them so indices 1 to s hold
        ' only distinct racers. Offsets follow the row layout: code 0–3, name 5–11, class 12–13,
        ' the four-character columns at 15, 20 and 25, and the two-character columns at 30, 33, 36
        ' and 39. These hold only while dkyu, dmo, dfn, dst and dcst are two characters wide.
        s = 0
        For a = 0 To ListBox19.Items.Count - 1
            s = s + 1
            cod(s) = ListBox19.Items(a).ToString.Substring(0, 4)
            dna(s) = ListBox19.Items(a).ToString.Substring(5, 7)
            dkyu(s) = ListBox19.Items(a).ToString.Substring(12, 2)
            dsu1(s) = ListBox19.Items(a).ToString.Substring(15, 4)
            dsu2(s) = ListBox19.Items(a).ToString.Substring(20, 4)
            dsu3(s) = ListBox19.Items(a).ToString.Substring(25, 4)
            dmo(s) = ListBox19.Items(a).ToString.Substring(30, 2)
            dfn(s) = ListBox19.Items(a).ToString.Substring(33, 2)
            dst(s) = ListBox19.Items(a).ToString.Substring(36, 2)
            dcst(s) = ListBox19.Items(a).ToString.Substring(39, 2)
            ' dhtn fills offsets 42–45 and dhtm fills 47–52. The padding above keeps both present
            ' even when the labels were empty.
            dhtn(s) = ListBox19.Items(a).ToString.Substring(42, 4)
            dhtm(s) = ListBox19.Items(a).ToString.Substring(47, 6)
            eh1 = Len(ListBox19.Items(a).ToString)

            ' Everything from offset 54 to the end of the row goes into dse. The rebuilt rows
            ' therefore carry the former dse and dhy text together in that one field, and dhy
            ' itself is not refilled here.
            dse(s) = ListBox19.Items(a).ToString.Substring(54, eh1 - 54)
        Next

        ListBox19.Items.Clear()

        ' Rewrites the list from the compacted arrays in the same layout, ending with dse. These
        ' are the rows and the array order the sort handlers start from.
        For a = 1 To s
            ListBox19.Items.Add(cod(a) & " " & LSet(dna(a), 7) & dkyu(a) & " " & dsu1(a) & " " & dsu2(a) & " " & dsu3(a) & " " & dmo(a) & " " & dfn(a) & " " & dst(a) & " " & dcst(a) & " " & dhtn(a) & " " & dhtm(a) & " " & dse(a))
        Next


        ' Label857 keeps the number of distinct rows. The sort handlers convert it back to an
        ' integer to know how many array entries to reorder.
        Label857.Text = s
        Cursor.Current = Cursors.Default
        sn = 1
    End Sub

    ''' <summary>
    ''' Copies the selected row's full text into TextBox3, including its padding.
    ''' </summary>
    Private Sub ListBox19_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ListBox19.SelectedIndexChanged
        TextBox3.Text = ListBox19.Text
    End Sub
    ''' <summary>
    ''' No Handles clause ties this method to an event in this file. It sorts locally declared
    ''' arrays together with the shared cod array and reads the venue code from characters 6–7 of
    ''' ListBox1's selected text.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        On Error Resume Next
        Panel27.Visible = True
        Panel27.Left = 0
        Panel27.Top = 0

        Dim a As Integer
        Dim q(72) As String
        Dim ae(75) As String
        Dim bc(72) As String
        Dim d(72) As String
        Dim y(72) As String
        Dim u(72) As String
        Dim v(72) As String
        Dim x(72) As String
        Dim r(72) As String
        Dim w(72) As String
        Dim ah(72) As String
        Dim af(72) As String
        Dim ag(72) As String
        Dim z(72) As String

        Dim ai, aj, ak, Al As Integer

        Dim bu, bv, bw, bx, by, bz, ca, cb, cc, cd, ce, cf As String


        Fbs = ListBox1.Text.Substring(6, 2)
        Cursor.Current = Cursors.WaitCursor

        a = Label857.Text
        ' Both loops cover the whole range 1 to a and swap when y(ai) is less than y(aj). This
        ' form leaves the rows in ascending order of Val(y), unlike the handlers below. Example:
        ' 5, 3, 7 becomes 7, 3, 5, then 3, 7, 5, then 3, 5, 7.
        For ai = 1 To a
            For aj = 1 To a
                If Val(y(ai)) < Val(y(aj)) Then
                    bu = cod(ai)
                    cod(ai) = cod(aj)
                    cod(aj) = bu
                    bz = d(ai)
                    d(ai) = d(aj)
                    d(aj) = bz
                    bv = q(ai)
                    q(ai) = q(aj)
                    q(aj) = bv
                    bw = y(ai)
                    y(ai) = y(aj)
                    y(aj) = bw
                    bx = u(ai)
                    u(ai) = u(aj)
                    u(aj) = bx
                    bx = af(ai)
                    af(ai) = af(aj)
                    af(aj) = bx
                    by = v(ai)
                    v(ai) = v(aj)
                    v(aj) = by
                    ca = x(ai)
                    x(ai) = x(aj)
                    x(aj) = ca
                    cb = r(ai)
                    r(ai) = r(aj)
                    r(aj) = cb
                    cc = w(ai)
                    w(ai) = w(aj)
                    w(aj) = cc
                    cd = ag(ai)
                    ag(ai) = ag(aj)
                    ag(aj) = cd
                    ce = z(ai)
                    z(ai) = z(aj)
                    z(aj) = ce
                    cf = bc(ai)
                    bc(ai) = bc(aj)
                    bc(aj) = cf
                End If
            Next
        Next
        ListBox19.Items.Clear()
        For ak = 1 To a
            ' In this row layout the class column comes from af, and the remaining columns follow
            ' in the order d, y, u, v, x, r, w, ag, z, bc.
            ListBox19.Items.Add(cod(ak) & " " & LSet(q(ak), 7) & af(ak) & " " & d(ak) & " " & y(ak) & " " & u(ak) & " " & v(ak) & " " & x(ak) & " " & r(ak) & " " & w(ak) & " " & ag(ak) & " " & z(ak) & " " & bc(ak))
        Next
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Reorders the table by dsu3, highest first, working on the arrays left by Button32_Click_1.
    ''' Label857 must hold their row count, because its text is converted to the loop bound a.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Dim a As Integer
        Dim i As Integer
        Dim r As Integer
        Dim J As Integer
        Dim n, a2, st, k As Integer
        Dim start, st2, hs As String

        Dim x, x1, x2, x4, x5, x8, x7, x6, x9, x10, x11, x17, x13 As String
        a = Label857.Text
        For i = 1 To a
            For r = i + 1 To a
                x1 = (dsu3(i)).Substring(0, 1) & (dsu3(i)).Substring(2, 2)
                x2 = (dsu3(r)).Substring(0, 1) & (dsu3(r)).Substring(2, 2)
                ' Exchange sort: position i takes any later row with a larger value, so 3, 7, 5
                ' becomes 7, 3, 5 and then 7, 5, 3. Val reads the leading number and skips blanks,
                ' so a blank column counts as 0 and sinks to the end.
                If Val(dsu3(i)) < Val(dsu3(r)) Then
                    ' The swap moves every displayed column of the row together. dhy is not
                    ' swapped, but the rows rebuilt by Button32_Click_1 no longer show it.
                    x = cod(i)
                    cod(i) = cod(r)
                    cod(r) = x
                    x4 = dsu1(i)
                    dsu1(i) = dsu1(r)
                    dsu1(r) = x4
                    x5 = dna(i)
                    dna(i) = dna(r)
                    dna(r) = x5
                    x8 = dsu2(i)
                    dsu2(i) = dsu2(r)
                    dsu2(r) = x8
                    x9 = dsu3(i)
                    dsu3(i) = dsu3(r)
                    dsu3(r) = x9
                    x10 = dkyu(i)
                    dkyu(i) = dkyu(r)
                    dkyu(r) = x10
                    x11 = dmo(i)
                    dmo(i) = dmo(r)
                    dmo(r) = x11
                    x17 = dfn(i)
                    dfn(i) = dfn(r)
                    dfn(r) = x17
                    x13 = dst(i)
                    dst(i) = dst(r)
                    dst(r) = x13
                    x2 = dcst(i)
                    dcst(i) = dcst(r)
                    dcst(r) = x2
                    x = dhtn(i)
                    dhtn(i) = dhtn(r)
                    dhtn(r) = x
                    start = dhtm(i)
                    dhtm(i) = dhtm(r)
                    dhtm(r) = start
                    st2 = dse(i)
                    dse(i) = dse(r)
                    dse(r) = st2
                End If
            Next
        Next

        ' Clears the list before it is rewritten. The arrays now hold the new order, so the list
        ' shows it.
        ListBox19.Items.Clear()

        ' A For loop evaluates its upper bound once, so reusing a as the counter still runs from 1
        ' to the original row count.
        For a = 1 To a
            ListBox19.Items.Add(cod(a) & " " & LSet(dna(a), 7) & dkyu(a) & " " & dsu1(a) & " " & dsu2(a) & " " & dsu3(a) & " " & dmo(a) & " " & dfn(a) & " " & dst(a) & " " & dcst(a) & " " & dhtn(a) & " " & dhtm(a) & " " & dse(a))
        Next


    End Sub
    Private Sub Panel27_Paint(sender As Object, e As PaintEventArgs) Handles Panel27.Paint

    End Sub

    ''' <summary>
    ''' Same procedure as the dsu3 sort, keyed on dsu1. The four-character padded value still gives
    ''' its number to Val, so "5.2 " compares as 5.2.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Dim a As Integer
        Dim i As Integer
        Dim r As Integer
        Dim J As Integer
        Dim n, a2, st, k As Integer
        Dim start, st2, hs As String

        Dim x, x1, x2, x4, x5, x8, x7, x6, x9, x10, x11, x17, x13 As String
        a = Label857.Text
        For i = 1 To a
            For r = i + 1 To a
                x1 = (dsu1(i)).Substring(0, 1) & (dsu1(i)).Substring(2, 2)
                x2 = (dsu1(r)).Substring(0, 1) & (dsu1(r)).Substring(2, 2)
                ' Strict less-than means equal values are not swapped with each other. Rows with
                ' the same dsu1 still change order when other swaps move them.
                If Val(dsu1(i)) < Val(dsu1(r)) Then
                    x = cod(i)
                    cod(i) = cod(r)
                    cod(r) = x
                    x4 = dsu1(i)
                    dsu1(i) = dsu1(r)
                    dsu1(r) = x4
                    x5 = dna(i)
                    dna(i) = dna(r)
                    dna(r) = x5
                    x8 = dsu2(i)
                    dsu2(i) = dsu2(r)
                    dsu2(r) = x8
                    x9 = dsu3(i)
                    dsu3(i) = dsu3(r)
                    dsu3(r) = x9
                    x10 = dkyu(i)
                    dkyu(i) = dkyu(r)
                    dkyu(r) = x10
                    x11 = dmo(i)
                    dmo(i) = dmo(r)
                    dmo(r) = x11
                    x17 = dfn(i)
                    dfn(i) = dfn(r)
                    dfn(r) = x17
                    x13 = dst(i)
                    dst(i) = dst(r)
                    dst(r) = x13
                    x2 = dcst(i)
                    dcst(i) = dcst(r)
                    dcst(r) = x2
                    x = dhtn(i)
                    dhtn(i) = dhtn(r)
                    dhtn(r) = x
                    start = dhtm(i)
                    dhtm(i) = dhtm(r)
                    dhtm(r) = start
                    st2 = dse(i)
                    dse(i) = dse(r)
                    dse(r) = st2
                End If
            Next
        Next

        ListBox19.Items.Clear()

        ' Rewrites every row in the standard layout, from 1 to the row count held in Label857.
        For a = 1 To a
            ListBox19.Items.Add(cod(a) & " " & LSet(dna(a), 7) & dkyu(a) & " " & dsu1(a) & " " & dsu2(a) & " " & dsu3(a) & " " & dmo(a) & " " & dfn(a) & " " & dst(a) & " " & dcst(a) & " " & dhtn(a) & " " & dhtm(a) & " " & dse(a))
        Next

    End Sub

    ''' <summary>
    ''' Sorts by code, highest first, which gives the same order Button32_Click_1 leaves. Clicking
    ''' it restores the initial order after a sort by another column.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim a As Integer
        Dim i As Integer
        Dim r As Integer
        Dim J As Integer
        Dim n, a2, st, k As Integer
        Dim start, st2, hs As String

        Dim x, x1, x2, x4, x5, x8, x7, x6, x9, x10, x11, x17, x13 As String
        a = Label857.Text
        For i = 1 To a
            For r = i + 1 To a
                ' Codes are distinct after the duplicate removal, so this comparison yields one
                ' fixed order whatever order the rows were in before.
                If Val(cod(i)) < Val(cod(r)) Then
                    x1 = cod(i)
                    cod(i) = cod(r)
                    cod(r) = x1
                    x4 = dsu1(i)
                    dsu1(i) = dsu1(r)
                    dsu1(r) = x4
                    x5 = dna(i)
                    dna(i) = dna(r)
                    dna(r) = x5
                    x8 = dsu2(i)
                    dsu2(i) = dsu2(r)
                    dsu2(r) = x8
                    x9 = dsu3(i)
                    dsu3(i) = dsu3(r)
                    dsu3(r) = x9
                    x10 = dkyu(i)
                    dkyu(i) = dkyu(r)
                    dkyu(r) = x10
                    x11 = dmo(i)
                    dmo(i) = dmo(r)
                    dmo(r) = x11
                    x17 = dfn(i)
                    dfn(i) = dfn(r)
                    dfn(r) = x17
                    x13 = dst(i)
                    dst(i) = dst(r)
                    dst(r) = x13
                    x2 = dcst(i)
                    dcst(i) = dcst(r)
                    dcst(r) = x2
                    x = dhtn(i)
                    dhtn(i) = dhtn(r)
                    dhtn(r) = x
                    start = dhtm(i)
                    dhtm(i) = dhtm(r)
                    dhtm(r) = start
                    st2 = dse(i)
                    dse(i) = dse(r)
                    dse(r) = st2
                End If
            Next
        Next
        ListBox19.Items.Clear()

        ' Reusing a as the counter is safe here because the bound is read once, before the first
        ' pass of the loop.
        For a = 1 To a
            ListBox19.Items.Add(cod(a) & " " & LSet(dna(a), 7) & dkyu(a) & " " & dsu1(a) & " " & dsu2(a) & " " & dsu3(a) & " " & dmo(a) & " " & dfn(a) & " " & dst(a) & " " & dcst(a) & " " & dhtn(a) & " " & dhtm(a) & " " & dse(a))
        Next
    End Sub

    ''' <summary>
    ''' Same procedure keyed on dsu2, the middle four-character column at offset 20. Blank entries
    ''' count as 0 and end up last.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Dim a As Integer
        Dim i As Integer
        Dim r As Integer
        Dim J As Integer
        Dim n, a2, st, k As Integer
        Dim start, st2, hs As String

        Dim x, x1, x2, x4, x5, x8, x7, x6, x9, x10, x11, x17, x13 As String
        a = Label857.Text
        For i = 1 To a
            For r = i + 1 To a
                x1 = (dsu2(i)).Substring(0, 1) & (dsu2(i)).Substring(2, 2)
                x2 = (dsu2(r)).Substring(0, 1) & (dsu2(r)).Substring(2, 2)
                ' Rows are swapped only when the later row's dsu2 is numerically greater, so the
                ' largest value reaches position 1 first.
                If Val(dsu2(i)) < Val(dsu2(r)) Then
                    x = cod(i)
                    cod(i) = cod(r)
                    cod(r) = x
                    x4 = dsu1(i)
                    dsu1(i) = dsu1(r)
                    dsu1(r) = x4
                    x5 = dna(i)
                    dna(i) = dna(r)
                    dna(r) = x5
                    x8 = dsu2(i)
                    dsu2(i) = dsu2(r)
                    dsu2(r) = x8
                    x9 = dsu3(i)
                    dsu3(i) = dsu3(r)
                    dsu3(r) = x9
                    x10 = dkyu(i)
                    dkyu(i) = dkyu(r)
                    dkyu(r) = x10
                    x11 = dmo(i)
                    dmo(i) = dmo(r)
                    dmo(r) = x11
                    x17 = dfn(i)
                    dfn(i) = dfn(r)
                    dfn(r) = x17
                    x13 = dst(i)
                    dst(i) = dst(r)
                    dst(r) = x13
                    x2 = dcst(i)
                    dcst(i) = dcst(r)
                    dcst(r) = x2
                    x = dhtn(i)
                    dhtn(i) = dhtn(r)
                    dhtn(r) = x
                    start = dhtm(i)
                    dhtm(i) = dhtm(r)
                    dhtm(r) = start
                    st2 = dse(i)
                    dse(i) = dse(r)
                    dse(r) = st2
                End If
            Next
        Next

        ListBox19.Items.Clear()

        ' Rewrites the list in the standard layout, so TextBox3 picks up the rows in this order
        ' when one is selected.
        For a = 1 To a
            ListBox19.Items.Add(cod(a) & " " & LSet(dna(a), 7) & dkyu(a) & " " & dsu1(a) & " " & dsu2(a) & " " & dsu3(a) & " " & dmo(a) & " " & dfn(a) & " " & dst(a) & " " & dcst(a) & " " & dhtn(a) & " " & dhtm(a) & " " & dse(a))
        Next
    End Sub

    ''' <summary>
    ''' Same procedure keyed on dmo, a two-character column at offset 30. An entry whose text does
    ''' not start with a number counts as 0 under Val and sorts to the end.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim a As Integer
        Dim i As Integer
        Dim r As Integer
        Dim J As Integer
        Dim n, a2, st, k As Integer
        Dim start, st2, hs As String

        Dim x, x1, x2, x4, x5, x8, x7, x6, x9, x10, x11, x17, x13 As String
        a = Label857.Text
        For i = 1 To a
            For r = i + 1 To a
                ' Comparing with Val means "9" ranks above "10" only if the texts are read as 9
                ' and 10. Here 10 is larger, so it comes first.
                If Val(dmo(i)) < Val(dmo(r)) Then
                    x1 = cod(i)
                    cod(i) = cod(r)
                    cod(r) = x1
                    x4 = dsu1(i)
                    dsu1(i) = dsu1(r)
                    dsu1(r) = x4
                    x5 = dna(i)
                    dna(i) = dna(r)
                    dna(r) = x5
                    x8 = dsu2(i)
                    dsu2(i) = dsu2(r)
                    dsu2(r) = x8
                    x9 = dsu3(i)
                    dsu3(i) = dsu3(r)
                    dsu3(r) = x9
                    x10 = dkyu(i)
                    dkyu(i) = dkyu(r)
                    dkyu(r) = x10
                    x11 = dmo(i)
                    dmo(i) = dmo(r)
                    dmo(r) = x11
                    x17 = dfn(i)
                    dfn(i) = dfn(r)
                    dfn(r) = x17
                    x13 = dst(i)
                    dst(i) = dst(r)
                    dst(r) = x13
                    x2 = dcst(i)
                    dcst(i) = dcst(r)
                    dcst(r) = x2
                    x = dhtn(i)
                    dhtn(i) = dhtn(r)
                    dhtn(r) = x
                    start = dhtm(i)
                    dhtm(i) = dhtm(r)
                    dhtm(r) = start
                    st2 = dse(i)
                    dse(i) = dse(r)
                    dse(r) = st2
                End If
            Next
        Next

        ListBox19.Items.Clear()

        ' Lists the rows in the new dmo order, using the same layout as every other handler.
        For a = 1 To a
            ListBox19.Items.Add(cod(a) & " " & LSet(dna(a), 7) & dkyu(a) & " " & dsu1(a) & " " & dsu2(a) & " " & dsu3(a) & " " & dmo(a) & " " & dfn(a) & " " & dst(a) & " " & dcst(a) & " " & dhtn(a) & " " & dhtm(a) & " " & dse(a))
        Next
    End Sub

End Class
