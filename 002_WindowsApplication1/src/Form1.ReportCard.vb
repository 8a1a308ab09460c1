' Fills six rows of on-screen labels with values scraped from a stadium page, and builds the chart
' datasets that compare each of six boats' rates. データ2 loads a page in WebBrowser1 but parses the
' HTML text held in RichTextBox1. It keeps the non-blank text found between tags, locates the
' single-digit tokens "1" to "6" among them, and copies the twelve tokens after each one into the
' l1cd to l6cd label arrays. 勝率, 今節 and 総合 each read label texts into a six-row DataSet through
' their GetData function and bind it to Chart1, each as a different chart type. The remaining
' handlers switch which panel is visible, set the stadium and race labels that データ2 later reads
' into Fbs and Frs, or call routines defined elsewhere in the form.
Imports System.Data.OleDb
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "ネット投票オフ"
    ''' <summary>
    ''' Errors anywhere in this routine are skipped rather than raised, so a bad index or a short
    ''' page leaves labels partly filled instead of stopping.
    ''' </summary>
    Public Sub データ2()
        On Error Resume Next
        Dim i As Integer
        Dim TTL, t As String
        Dim days, buffer As String
        Dim s, r, k, g, sa, chk2, m11 As Integer
        Dim f(), tt(), c1(), c2(), c3() As Integer
        Dim w1(), w2(), w3(), c4(), c5(), myo(), mya(), tyakusa(), rzcd() As String
        Dim tr() As Long
        Dim sb, d As String
        d = ""
        sb = ""

        WebBrowser1.ScriptErrorsSuppressed = True

        ' Uses the value Frs held before it is reloaded from Label1269 below. For example, Frs "5"
        ' gives Val 4, which is padded to "04".
        sb = Val(Frs) - 1
        If Val(sb) < 10 Then sb = "0" & sb

        ' Assumes the date converts to text in a yyyy/MM/dd form, so taking characters 0–3, 5–6
        ' and 8–9 leaves the eight digits yyyyMMdd.
        days = Today.AddDays(+0)
        days = days.Substring(0, 4) & days.Substring(5, 2) & days.Substring(8, 2)

        'URL指定
        Fbs = Label1271.Text
        Frs = Label1269.Text
        ' The stadium code in Fbs becomes the jcd query value. The loop below pumps window
        ' messages until the page has fully loaded and the browser is idle.
        WebBrowser1.Url = New Uri("http://boatrace.jp/owpc/pc/data/stadium?jcd=" & Fbs)
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.ReadyState = WebBrowserReadyState.Complete And WebBrowser1.IsBusy = False

        'データ解析
        On Error Resume Next
        ReDim f(6)
        ReDim w1(56)
        ReDim w2(8)
        ReDim w3(60)
        ReDim c2(8)
        ReDim c4(15000)
        ReDim c5(1500)
        ReDim c1(9)
        ReDim c3(9)
        ReDim myo(20)
        ReDim mya(72)
        ReDim tyakusa(12)
        ReDim rzcd(12)
        ReDim tr(9)

        ' The text parsed here comes from RichTextBox1, not from the document just loaded into the
        ' browser.
        buffer = RichTextBox1.Text

        s = 0
        TTL = 0
        r = 0 : k = 0
        ListBox3.Items.Clear()

        TTL = Len(buffer)
        TextBox7.Text = TTL
        For nanba = 1 To 1
            chk2 = 0 : m11 = 0
            ' Input under 3000 characters ends the routine. Between 3000 and 9999 characters the
            ' scan below never runs, m11 stays 0 and no tokens are collected.
            If TTL < 3000 Then Exit Sub
            ' Scanning starts at character 10000 (counting from 1). r remembers the last '>' seen,
            ' and each '<' closes a token that runs from just after that '>'.
            For i = 10000 To TTL
                t = buffer
                If t.Substring(i - 1, 1) = ">" Then r = i
                If t.Substring(i - 1, 1) = "<" Then
                    k = i
                    chk2 = chk2 + 1
                    ' For example, '>' at position 5 and '<' at position 8 give Substring(5, 2),
                    ' the two characters between them. Adjacent "><" gives length 0, an empty
                    ' string.
                    c4(chk2) = t.Substring(r, k - r - 1)

                    ' Empty strings sort below a space and are dropped. Because m11 never exceeds
                    ' chk2, the kept tokens are compacted to the front of c4 without overwriting
                    ' any that are still unread.
                    If c4(chk2) > " " Then
                        m11 = m11 + 1
                        c4(m11) = c4(chk2)
                    End If
                End If
            Next
        Next

        '登録番号検索
        ReDim tt(6)

        ' The six blocks together match any token that is exactly one of "1" to "6". tt(n) holds
        ' the position of the n-th such token in page order, whatever its digit. sa starts at 0,
        ' and tt has slots 1 to 6.
        For g = 1 To m11
            If Len(c4(g)) = 1 Then
                If c4(g) = "1" Then
                    sa = sa + 1
                    tt(sa) = g
                End If
            End If
            If Len(c4(g)) = 1 Then
                If c4(g) = "2" Then
                    sa = sa + 1
                    tt(sa) = g
                End If
            End If
            If Len(c4(g)) = 1 Then
                If c4(g) = "3" Then
                    sa = sa + 1
                    tt(sa) = g
                End If
            End If
            If Len(c4(g)) = 1 Then
                If c4(g) = "4" Then
                    sa = sa + 1
                    tt(sa) = g
                End If
            End If
            If Len(c4(g)) = 1 Then
                If c4(g) = "5" Then
                    sa = sa + 1
                    tt(sa) = g
                End If
            End If
            If Len(c4(g)) = 1 Then
                If c4(g) = "6" Then
                    sa = sa + 1
                    tt(sa) = g
                End If
            End If
        Next

        ' Row n of labels gets the twelve tokens that follow the n-th digit token. For example, if
        ' tt(1) is 40, l1cd(1) to l1cd(12) receive c4(41) to c4(52).
        For jj = 1 To 12
            l1cd(jj).Text = c4(tt(1) + jj)
            l2cd(jj).Text = c4(tt(2) + jj)
            l3cd(jj).Text = c4(tt(3) + jj)
            l4cd(jj).Text = c4(tt(4) + jj)
            l5cd(jj).Text = c4(tt(5) + jj)
            l6cd(jj).Text = c4(tt(6) + jj)
        Next

    End Sub
    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        ' gurafu records which chart was drawn last: 0 here, 2 for 今節 and 3 for 総合.
        gurafu = 0
        勝率()
    End Sub
    Public Sub 勝率()
        Chart1.Series.Clear()
        Dim ds As DataSet = GetData() 'データ取得
        Chart1.DataSource = ds
        Chart1.Titles.Clear()
        Chart1.Titles.Add("全国勝率　＆今節勝率")

        Dim i As Integer
        ' Column 0 supplies the X labels for every series. Each later column becomes its own
        ' series, bound by column name, before DataBind draws them.
        For i = 1 To ds.Tables(0).Columns.Count - 1
            Dim title As String = ds.Tables(0).Columns(i).ColumnName
            Chart1.Series.Add(title)
            Chart1.Series(title).ChartType = SeriesChartType.Column
            Chart1.Series(title).XValueMember = ds.Tables(0).Columns(0).ColumnName.ToString
            Chart1.ChartAreas(0).AxisX.MajorGrid.Enabled = False
            Chart1.ChartAreas(0).AxisX.MinorGrid.Enabled = False
            Chart1.Series(title).YValueMembers = title
        Next

        Chart1.ChartAreas(0).AxisX.Title = "勝率"
        Chart1.DataBind()
    End Sub

    Private Function GetData() As DataSet
        Dim ds As New DataSet
        Dim dt As New DataTable
        dt.Columns.Clear()
        ' The boat number is a string column so it serves only as an X label. The rate columns are
        ' Int32, so each label's value is scaled by 100 before it is stored.
        dt.Columns.Add("勝率", Type.GetType("System.String"))
        dt.Columns.Add("全国勝率", Type.GetType("System.Int32")) '後は値
        dt.Columns.Add("今節勝率", Type.GetType("System.Int32")) '後は値
        ds.Tables.Add(dt)

        Dim dr As DataRow

        dr = ds.Tables(0).NewRow
        dr.Item(0) = "1"
        ' Each row pairs two fixed labels. For example, "6.55" is stored as 655, and blank or
        ' non-numeric text gives 0 through Val.
        dr.Item(1) = Val(Label422.Text) * 100
        dr.Item(2) = Val(Label421.Text) * 100
        ds.Tables(0).Rows.Add(dr)

        dr = ds.Tables(0).NewRow
        dr.Item(0) = "2"
        dr.Item(1) = Val(Label356.Text) * 100
        dr.Item(2) = Val(Label355.Text) * 100
        ds.Tables(0).Rows.Add(dr)

        dr = ds.Tables(0).NewRow
        dr.Item(0) = "3"
        dr.Item(1) = Val(Label307.Text) * 100
        dr.Item(2) = Val(Label306.Text) * 100
        ds.Tables(0).Rows.Add(dr)

        dr = ds.Tables(0).NewRow
        dr.Item(0) = "4"
        dr.Item(1) = Val(Label151.Text) * 100
        dr.Item(2) = Val(Label150.Text) * 100
        ds.Tables(0).Rows.Add(dr)

        dr = ds.Tables(0).NewRow
        dr.Item(0) = "5"
        dr.Item(1) = Val(Label138.Text) * 100
        dr.Item(2) = Val(Label137.Text) * 100
        ds.Tables(0).Rows.Add(dr)

        dr = ds.Tables(0).NewRow
        dr.Item(0) = "6"
        dr.Item(1) = Val(Label126.Text) * 100
        dr.Item(2) = Val(Label125.Text) * 100
        ds.Tables(0).Rows.Add(dr)

        Return ds
    End Function
    Private Sub Button25_Click_1(sender As Object, e As EventArgs) Handles Button25.Click
        gurafu = 2
        今節()
    End Sub
    Public Sub 今節()
        Chart1.Series.Clear()
        Dim ds As DataSet = GetData2() 'データ取得
        Chart1.DataSource = ds
        Chart1.Titles.Clear()
        Chart1.Titles.Add("最近の勝率　＆　今節勝率")

        Dim i As Integer
        For i = 1 To ds.Tables(0).Columns.Count - 1
            Dim title As String = ds.Tables(0).Columns(i).ColumnName
            Chart1.Series.Add(title)
            ' Radar plots the six boats as spokes, so no X-axis title is shown.
            Chart1.Series(title).ChartType = SeriesChartType.Radar
            Chart1.Series(title).XValueMember = ds.Tables(0).Columns(0).ColumnName.ToString
            Chart1.ChartAreas(0).AxisX.MajorGrid.Enabled = False
            Chart1.ChartAreas(0).AxisX.MinorGrid.Enabled = False
            Chart1.Series(title).YValueMembers = title
        Next
        Chart1.ChartAreas(0).AxisX.Title = ""
        Chart1.DataBind()
    End Sub

    Private Function GetData2() As DataSet
        ' With errors skipped, a label index that fails only loses that one cell, and the row is
        ' still added.
        On Error Resume Next
        Dim ds As New DataSet
        Dim dt As New DataTable
        dt.Columns.Clear()

        ' The X column has an empty name and is typed Int32, so the strings "1" to "6" are stored
        ' as the numbers 1 to 6.
        dt.Columns.Add("", Type.GetType("System.Int32")) '後は値
        dt.Columns.Add("最近の勝率", Type.GetType("System.Int32")) '後は値
        dt.Columns.Add("今節の勝率", Type.GetType("System.Int32")) '後は値
        ds.Tables.Add(dt)

        Dim dr As DataRow

        dr = ds.Tables(0).NewRow
        dr.Item(0) = "1"
        dr.Item(1) = Val(lssu(1).Text) * 100
        dr.Item(2) = Val(lts(1).Text) * 100
        ds.Tables(0).Rows.Add(dr)

        dr = ds.Tables(0).NewRow
        dr.Item(0) = "2"
        dr.Item(1) = Val(lssu(2).Text) * 100
        dr.Item(2) = Val(lts(2).Text) * 100
        ds.Tables(0).Rows.Add(dr)

        dr = ds.Tables(0).NewRow
        dr.Item(0) = "3"
        dr.Item(1) = Val(lssu(3).Text) * 100
        dr.Item(2) = Val(lts(3).Text) * 100
        ds.Tables(0).Rows.Add(dr)

        dr = ds.Tables(0).NewRow
        dr.Item(0) = "4"
        dr.Item(1) = Val(lssu(4).Text) * 100
        dr.Item(2) = Val(lts(4).Text) * 100
        ds.Tables(0).Rows.Add(dr)

        dr = ds.Tables(0).NewRow
        dr.Item(0) = "5"
        dr.Item(1) = Val(lssu(5).Text) * 100
        dr.Item(2) = Val(lts(5).Text) * 100
        ds.Tables(0).Rows.Add(dr)

        dr = ds.Tables(0).NewRow
        dr.Item(0) = "6"
        dr.Item(1) = Val(lssu(6).Text) * 100
        dr.Item(2) = Val(lts(6).Text) * 100
        ds.Tables(0).Rows.Add(dr)

        Return ds
    End Function
    Public Sub 総合()
        Chart1.Series.Clear()
        Dim ds As DataSet = GetData4() 'データ取得
        Chart1.DataSource = ds
        Chart1.Titles.Clear()
        Chart1.Titles.Add("総　合")

        Dim i As Integer
        For i = 1 To ds.Tables(0).Columns.Count - 1
            Dim title As String = ds.Tables(0).Columns(i).ColumnName
            Chart1.Series.Add(title)
            ' In a stacked column the four series are piled up per boat, so each bar's height is
            ' the sum of the three ×100 rates and the motor/boat figure.
            Chart1.Series(title).ChartType = SeriesChartType.StackedColumn
            Chart1.Series(title).XValueMember = ds.Tables(0).Columns(0).ColumnName.ToString
            Chart1.ChartAreas(0).AxisX.MajorGrid.Enabled = False
            Chart1.ChartAreas(0).AxisX.MinorGrid.Enabled = False
            Chart1.Series(title).YValueMembers = title
        Next

        Chart1.ChartAreas(0).AxisX.Title = ""
        Chart1.DataBind()
    End Sub
    Private Sub Button19_Click_1(sender As Object, e As EventArgs) Handles Button19.Click
        gurafu = 3
        総合()

    End Sub
    Private Function GetData4() As DataSet
        On Error Resume Next
        Dim ds As New DataSet
        Dim win1(6), temp() As Integer
        Dim dt As DataTable
        Dim dr As DataRow

        ReDim temp(6)

        dt = New DataTable
        dt.Columns.Add("総合", Type.GetType("System.String"))
        dt.Columns.Add("最近勝率", Type.GetType("System.Int32")) '後は値
        dt.Columns.Add("今節勝率", Type.GetType("System.Int32")) '後は値
        dt.Columns.Add("全国勝率", Type.GetType("System.Int32")) '後は値
        dt.Columns.Add("モーター舟", Type.GetType("System.Int32")) '後は値

        ds.Tables.Add(dt)


        dr = ds.Tables(0).NewRow
        dr.Item(0) = "1"
        dr.Item(1) = Val(lssu(1).Text) * 100
        dr.Item(2) = Val(lts(1).Text) * 100
        dr.Item(3) = Val(lsu(1).Text) * 100
        ' The two values are each scaled by 10 and then added. For example, 35.2 and 40.1 give 352
        ' + 401 = 753.
        dr.Item(4) = Val(lmo(1).Text) * 10 + Val(lfn(1).Text) * 10


        ds.Tables(0).Rows.Add(dr)
        dr = ds.Tables(0).NewRow
        dr.Item(0) = "2"
        dr.Item(1) = Val(lssu(2).Text) * 100
        dr.Item(2) = Val(lts(2).Text) * 100
        dr.Item(3) = Val(lsu(2).Text) * 100
        dr.Item(4) = Val(lmo(2).Text) * 10 + Val(lfn(2).Text) * 10

        ds.Tables(0).Rows.Add(dr)
        dr = ds.Tables(0).NewRow
        dr.Item(0) = "3"
        dr.Item(1) = Val(lssu(3).Text) * 100
        dr.Item(2) = Val(lts(3).Text) * 100
        dr.Item(3) = Val(lsu(3).Text) * 100
        dr.Item(4) = Val(lmo(3).Text) * 10 + Val(lfn(3).Text) * 10


        ds.Tables(0).Rows.Add(dr)
        dr = ds.Tables(0).NewRow
        dr.Item(0) = "4"
        dr.Item(1) = Val(lssu(4).Text) * 100
        dr.Item(2) = Val(lts(4).Text) * 100
        dr.Item(3) = Val(lsu(4).Text) * 100
        dr.Item(4) = Val(lmo(4).Text) * 10 + Val(lfn(4).Text) * 10


        ds.Tables(0).Rows.Add(dr)
        dr = ds.Tables(0).NewRow
        dr.Item(0) = "5"
        dr.Item(1) = Val(lssu(5).Text) * 100
        dr.Item(2) = Val(lts(5).Text) * 100
        dr.Item(3) = Val(lsu(5).Text) * 100
        dr.Item(4) = Val(lmo(5).Text) * 10 + Val(lfn(5).Text) * 10


        ds.Tables(0).Rows.Add(dr)
        dr = ds.Tables(0).NewRow
        dr.Item(0) = "6"
        dr.Item(1) = Val(lssu(6).Text) * 100
        dr.Item(2) = Val(lts(6).Text) * 100
        dr.Item(3) = Val(lsu(6).Text) * 100
        dr.Item(4) = Val(lmo(6).Text) * 10 + Val(lfn(6).Text) * 10


        ds.Tables(0).Rows.Add(dr)

        Return ds
    End Function
#End Region
#Region "ライブデータ２"
    '4-2
    Private Sub Label438_Click_1(sender As Object, e As EventArgs)

        ' Nothing changes until pass is non-zero. After that, Panel21 is the only panel in this
        ' set left visible, and it is moved to a fixed position.
        If pass = 0 Then
            Exit Sub
        End If
        'Panel21
        Panel11.Visible = False
        Panel22.Visible = False
        Panel6.Visible = False
        Panel7.Visible = False
        Panel9.Visible = False
        Panel21.Visible = True
        Panel13.Visible = False
        Panel23.Visible = False
        Panel21.Left = 5
        Panel21.Top = 31
        Panel21.Height = 390
    End Sub
#End Region
    Private Sub Label439_Click(sender As Object, e As EventArgs)
        If pass = 0 Then
            Exit Sub
        End If
        'Panel23
        Panel11.Visible = False
        Panel22.Visible = False
        Panel6.Visible = False
        Panel7.Visible = False
        Panel9.Visible = False
        Panel21.Visible = False
        Panel13.Visible = False
        Panel23.Visible = True
        ' Clears ltu12(1..6) before 通信簿計 runs, so none of the previous values remain.
        For i = 1 To 6 Step 1
            ltu12(i).Text = ""
        Next

        Panel23.Left = 10
        Panel23.Top = 31
        Panel23.Height = 390

        通信簿計() '通信簿
    End Sub
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click '直前情報
        ' Sets the stadium and race labels that データ2 copies into Fbs and Frs, before 直前情報 runs.
        Label1271.Text = "07"
        Label1269.Text = "01"
        直前情報()
    End Sub
#Region "ネット投票"

    Private Sub Label570_Click(sender As Object, e As EventArgs)
        '7-2　ネット投票
        If Fbs = "" Then
            MsgBox("レース場およびレース番号を指定してください")
            Exit Sub
        End If

        If Frs = "" Then Exit Sub

        Panel22.Visible = False
        Panel6.Visible = False
        Panel7.Visible = False
        Panel9.Visible = False
        Panel21.Visible = False
        Panel13.Visible = False
        Panel23.Visible = False
        Panel11.Visible = True
        Panel11.Left = 0
        Panel11.Top = 460

    End Sub
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click

        web予想()
    End Sub
    Private Sub Label585_Click(sender As Object, e As EventArgs) Handles Label585.Click
        '投票する
        System.Diagnostics.Process.Start("https://tb-yosou.jp/")


    End Sub
    Private Sub Panel23_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub Label135_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub Panel23_Paint_1(sender As Object, e As PaintEventArgs) Handles Panel23.Paint

    End Sub

    Private Sub Panel11_Paint(sender As Object, e As PaintEventArgs) Handles Panel11.Paint

    End Sub
#End Region

    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged

    End Sub

    Private Sub Label586_Click(sender As Object, e As EventArgs)

    End Sub
End Class
