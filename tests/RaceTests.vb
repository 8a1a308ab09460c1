Imports WindowsApplication1

' The main window's jobs on today's races, against the site and browser stand-ins. The tests
' run at 13:00: race 1 of every venue has run, race 12 has not.
<TestFixture>
Public Class RaceTests
    ''' <summary>
    ''' Program.Warm clears the default Form1 before taking it, so each test gets a new form with
    ''' Module1.pass set to 1.
    ''' </summary>
    Private f As Form1
    ''' <summary>
    ''' The first venue's two-character code, in the same form as the BBGN heads of today's
    ''' programme, used to pick that venue's rtm.txt rows and programme block.
    ''' </summary>
    Private vv As String

    <SetUp>
    Public Sub StartWarm()
        f = Program.Warm()
        vv = f.ListBox5.Items(0).ToString().Substring(0, 2)
    End Sub

    ''' <summary>The rtm.txt row of a race, as the searches put it in ListBox4, selected.</summary>
    Private Sub ChooseRace(rr As String)
        ' An rtm.txt row reads as "hh:mm vv# rrR", so characters 6–7 are the venue and 10–11 the
        ' race; "13:00 05# 12R" matches venue "05" and race "12". First throws if no row matches,
        ' so a missing race fails the test here.
        Dim row As String = Program.Lines("c:\mkt\fil\rtm.txt").First(Function(l) l.Substring(6, 2) = vv And l.Substring(10, 2) = rr)
        ' Clearing first makes the row index 0 and moves the selection from -1 to 0, so the change
        ' is seen and the form shows that race; DoEvents lets the form finish its queued work
        ' before the labels are read.
        f.ListBox4.Items.Clear()
        f.ListBox4.Items.Add(row)
        f.ListBox4.SelectedIndex = 0
        Application.DoEvents()
    End Sub

    ''' <summary>The six entrant lines of today's programme for the race whose head line starts
    ''' with head (as "　３Ｒ") in venue v's block.</summary>
    Private Function Entrants(v As String, head As String) As String()
        Dim b As String() = Program.Lines("c:\mkt\fil\b" & Today.ToString("yyMMdd") & ".txt")
        ' The search for head starts at the venue's BBGN line, so a race of the same number in an
        ' earlier venue's block is not taken. The six entrant lines begin five lines below the
        ' head. A missing venue gives IndexOf -1, which FindIndex rejects with an exception.
        Return b.Skip(Array.FindIndex(b, Array.IndexOf(b, v & "BBGN"), Function(l) l.StartsWith(head)) + 5).Take(6).ToArray()
    End Function

    ' M3
    <Test>
    Public Sub TodaysProgrammeListsVenuesAndRacesByStartTime()
        Dim b As String() = Program.Lines("c:\mkt\fil\b" & Today.ToString("yyMMdd") & ".txt")
        Dim venues = b.Where(Function(l) l.EndsWith("BBGN")).Select(Function(l) l.Substring(0, 2)).ToList()
        ' Venues appear in ListBox5 in the same order as their BBGN lines in the programme file.
        Assert.That(f.ListBox5.Items.Cast(Of String)().Select(Function(s) s.Substring(0, 2)), [Is].EqualTo(venues))
        Assert.That(Program.Lines("c:\mkt\fil\bfil.txt"), [Is].EqualTo(f.ListBox5.Items.Cast(Of String)().ToArray()))
        Dim rtm As String() = Program.Lines("c:\mkt\fil\rtm.txt")
        ' Twelve rows per venue: with 4 venues, rtm.txt holds 48 rows.
        Assert.That(rtm.Length, [Is].EqualTo(12 * venues.Count))
        ' The rows begin with a zero-padded "hh:mm", so ordinal order is start-time order.
        Assert.That(rtm, [Is].EqualTo(rtm.OrderBy(Function(l) l, StringComparer.Ordinal).ToArray()))
        Assert.That(rtm(0), Does.Match("^\d\d:\d\d \d\d# \d\dR$"))
    End Sub

    ' M4
    <Test>
    Public Sub VenueSelectionListsItsRacesAndFillsTheGrid()
        f.ListBox5.SelectedIndex = 0
        ' The venue's 12 races fill ListBox1, in rows laid out like rtm.txt's, with the venue at
        ' characters 6–7.
        Assert.That(f.ListBox1.Items.Count, [Is].EqualTo(12))
        Assert.That(f.ListBox1.Items.Cast(Of String)().All(Function(s) s.Substring(6, 2) = vv))
        Assert.That(f.Label860.Text, Does.EndWith("レース"))
    End Sub

    ' M6
    <Test>
    Public Sub RaceDetailShowsEntrantsScoresRacerDataAndPreRaceInfo()
        ChooseRace("12")
        Dim e As String() = Entrants(vv, "１２Ｒ")
        For i As Integer = 1 To 6
            ' The form's label arrays are read by reflection and indexed by boat from 1 to 6;
            ' element 0 is not checked. Each name label shows characters 6–9 of its entrant line.
            Assert.That(CType(Program.Field(f, "lna"), Label())(i).Text, [Is].EqualTo(e(i - 1).Substring(6, 4)))
            Assert.That(CType(Program.Field(f, "lssu"), Label())(i).Text, Does.Match("^\d+\.\d\d$"))
            Assert.That(CType(Program.Field(f, "lhnj"), Label())(i).Text, Does.Match("^6\.\d\d$"))
        Next
        Assert.That(f.Label387.Text, [Is].Not.Empty)
        ' Label856 repeats Label387's text.
        Assert.That(f.Label856.Text, [Is].EqualTo(f.Label387.Text))
        ' Race 12 has not run: its odds are loaded.
        Assert.That(f.Label22.Text, Does.Match("^\d+\.\d$"))
        ' The 今節 chart's recent rates are the combined chart's.
        Dim chart As Object = Program.Field(f, "_Chart1")
        ' Both charts are drawn on the one _Chart1 field. The combined chart's six values are
        ' therefore copied before Button19 redraws it under the series 最近勝率.
        Program.Click(f.Button25)
        Dim recent = Enumerable.Range(0, 6).Select(Function(i) chart.Series("最近の勝率").Points(i).YValues(0)).ToArray()
        Program.Click(f.Button19)
        Assert.That(Enumerable.Range(0, 6).Select(Function(i) chart.Series("最近勝率").Points(i).YValues(0)), [Is].EqualTo(recent))
    End Sub

    ' M6 from the venue's list, then back to another venue
    <Test>
    Public Sub RaceChosenInTheVenueListShowsItsDetail()
        f.ListBox5.SelectedIndex = 1
        ' The venue code is read after the selection, so v2 is the second venue's code.
        Dim v2 As String = f.ListBox5.Text.Substring(0, 2)
        f.ListBox1.SelectedIndex = 2
        Application.DoEvents()
        Assert.That(f.Label1271.Text, [Is].EqualTo(v2))
        Assert.That(f.Label1269.Text, [Is].EqualTo("03"))
        Dim e As String() = Entrants(v2, "　３Ｒ")
        For i As Integer = 1 To 6
            Assert.That(CType(Program.Field(f, "lna"), Label())(i).Text, [Is].EqualTo(e(i - 1).Substring(6, 4)))
            Assert.That(CType(Program.Field(f, "lssu"), Label())(i).Text, Does.Match("^\d+\.\d\d$"))
        Next
        f.ListBox5.SelectedIndex = 0
        ' Going back to the first venue replaces ListBox1's rows with that venue's 12 again.
        Assert.That(f.ListBox1.Items.Cast(Of String)().Count(Function(s) s.Substring(6, 2) = vv), [Is].EqualTo(12))
    End Sub

    ' M13, and a race with no page
    <Test>
    Public Sub PreRaceInfoFillsExhibitionStartAndWeather()
        f.Label1271.Text = vv
        f.Label1269.Text = "03"
        ' Label524 loads pre-race information for the venue and race in Label1271 and Label1269,
        ' set directly here with no list selection.
        Program.Click(f.Label524)
        Dim ltenj = CType(Program.Field(f, "ltenj"), Label()), lcnc = CType(Program.Field(f, "lcnc"), Label()), lcns = CType(Program.Field(f, "lcns"), Label())
        For i As Integer = 1 To 6
            Assert.That(ltenj(i).Text, Does.Match("^6\.\d\d$"))
            ' The course label of each boat must equal the boat's own number.
            Assert.That(lcnc(i).Text, [Is].EqualTo(CStr(i)))
            Assert.That(lcns(i).Text, Does.Match("^\.\d\d$"))
        Next
        Assert.That(f.Label599.Text, [Is].AnyOf("晴", "曇り", "雨"))
        Assert.That(f.Label601.Text, Does.EndWith("℃"))

        ' The first code from 01 to 24 that opens no ListBox5 entry: a venue with no races today.
        ' First throws if all 24 hold races.
        Dim shut As String = Enumerable.Range(1, 24).Select(Function(v) v.ToString("00")).First(Function(v) Not f.ListBox5.Items.Cast(Of String)().Any(Function(s) s.StartsWith(v)))
        Dim sky As String = f.Label599.Text
        f.Label1271.Text = shut
        ' クリス clears the detail labels, but Label599 still reads sky afterwards. So neither クリス
        ' nor the failed load for the shut venue touches the weather, while the exhibition labels
        ' stay empty.
        Program.Run(f, "クリス")
        Program.Click(f.Label524)
        Assert.That(ltenj(1).Text, [Is].Empty)
        Assert.That(f.Label599.Text, [Is].EqualTo(sky))
    End Sub

    ' M8
    <Test>
    Public Sub RaceResultShowsTrifectaAndExactaWithPayoutAndPopularity()
        ChooseRace("01")
        ' Blanking the label first proves that the click wrote the text checked below.
        f.Label436.Text = ""
        Program.Click(f.Label436)
        Dim k As String() = Program.Lines("c:\mkt\fil\kt.txt")
        Assert.That(f.Label436.Text, Does.Match("^01R  [1-6]{3}  ¥[\d,]+  \d+$"))
        Assert.That(f.Label435.Text, Does.Match("^01R  [1-6]-[1-6]  ¥[\d,]+  \d+$"))
        ' Both texts start with "01R  ", so character 5 is the winning boat, and the exacta and
        ' trifecta must agree on it.
        Assert.That(f.Label435.Text.Substring(5, 1), [Is].EqualTo(f.Label436.Text.Substring(5, 1)))
    End Sub

    ' オッズ旧3 and オッズ旧2: the old race page's cheapest 2連単 and 3連単 odds.
    <Test>
    Public Sub OldPageOddsGiveTheCheapestExactaAndTrifecta()
        Dim page As String = New Net.WebClient().DownloadString("http://www.mbrace.or.jp/od/O/" & vv & "/ON12.html")
        ' Treating <body> as a break makes the first field a separate element too. Each field then
        ' sits alone between <br> tags, and IndexOf can find the section headings by exact match.
        Dim s As String() = page.Replace("<body>", "<br>").Split({"<br>"}, StringSplitOptions.None)
        ' After the heading, the page gives combination and odds in pairs: the 30 exacta odds sit
        ' at +2, +4 … +60, and the combinations one element before each.
        Dim two = Enumerable.Range(0, 30).Select(Function(i) s(Array.IndexOf(s, "２連単オッズ") + 2 + 2 * i)).Min(Function(o) Val(o))
        Dim k3 As Integer = Array.IndexOf(s, "３連単オッズ")
        ' The 120 trifecta pairs follow the same layout. OrderBy is stable, so of equal cheapest
        ' odds the first listed is taken.
        Dim cheap As Integer = Enumerable.Range(0, 120).OrderBy(Function(i) Val(s(k3 + 2 + 2 * i))).First()
        ' Fbs and Frs are the venue and race that オッズ旧3 reads, set here without any list
        ' selection.
        Program.SetField(f, "Fbs", vv)
        Program.SetField(f, "Frs", "12")
        Program.Run(f, "オッズ旧3")
        ' A cheapest exacta of 3 or more shows as "-.-"; otherwise one decimal, so 1.84 gives
        ' "1.8".
        Assert.That(Program.Field(f, "ozuno1"), [Is].EqualTo(If(two >= 3, "-.-", two.ToString("0.0"))))
        Assert.That(Program.Field(f, "syoub0"), [Is].EqualTo(s(k3 + 2 + 2 * cheap)))
        ' syoub0 holds the cheapest trifecta's odds; syoub00 and syoub2 both hold its combination.
        Assert.That(Program.Field(f, "syoub00"), [Is].EqualTo(s(k3 + 1 + 2 * cheap)))
        Assert.That(Program.Field(f, "syoub2"), [Is].EqualTo(s(k3 + 1 + 2 * cheap)))
    End Sub

    ' M7
    <Test>
    Public Sub OddsPanelShowsExactaGridFavouritesAndTrifectaLists()
        ChooseRace("12")
        Program.Click(f.Label24)
        Assert.That(f.Panel7.Visible)
        Program.Click(f.Button6)
        Dim loz2 = CType(Program.Field(f, "loz2"), Label()), loz2h = CType(Program.Field(f, "loz2h"), Label())
        ' Button6 lays the grid out in combination order, so the first cell is 1-2.
        Assert.That(loz2(1).Text, [Is].EqualTo("1-2"))
        Assert.That(loz2h(1).Text, Does.Match("^\d+\.\d$"))
        ' 人気順: the grid sorted by odds, cheapest first, as the favourites labels.
        Program.Click(f.Button8)
        Assert.That(loz2(1).Text, [Is].EqualTo(f.Label6.Text))
        ' After Button8 the grid runs cheapest first: its first cell is the favourite in Label6,
        ' and its odds are no more than the second cell's.
        Assert.That(Val(loz2h(1).Text), [Is].LessThanOrEqualTo(Val(loz2h(2).Text)))
        Program.Click(f.Button2)
        ' Button2 fills ListBox10 with 30 rows, one for each exacta combination.
        Assert.That(f.ListBox10.Items.Count, [Is].EqualTo(30))
        Program.Click(f.ListBox7)
        Assert.That(f.Label608.Text, Does.Match("^\d+\.\d$"))
        ' Label619 shows an odds range written as "low-high", as in "3.2-15.8".
        Assert.That(f.Label619.Text, Does.Match("^\d+\.\d-\d+\.\d$"))
        Assert.That(f.ListBox11.Items.Count, [Is].EqualTo(20))
    End Sub
End Class
