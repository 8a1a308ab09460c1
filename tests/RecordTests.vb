Imports WindowsApplication1

' Recording results (成績書く) and the readers of what it writes: the 出目 grid (deme) and the
' racer data (選手データ読む).
<TestFixture>
Public Class RecordTests
    ''' <summary>
    ''' Yesterday as yyMMdd: the name of the k-file the start-up records, and the date kiroku.txt
    ''' holds afterwards.
    ''' </summary>
    Private Shared ReadOnly Yesterday As String = Today.AddDays(-1).ToString("yyMMdd")

    ''' <summary>Boats in finishing order: race r is won by boat r, the rest follow round.</summary>
    Private Shared Function Round(r As Integer) As Integer()
        ' Race r is won by boat (r-1) Mod 6 + 1, and the rest follow in turn: race 3 finishes
        ' 3,4,5,6,1,2 and race 12 finishes 6,1,2,3,4,5. Over 12 races, each boat takes each place
        ' twice.
        Return Enumerable.Range(0, 6).Select(Function(k) (r - 1 + k) Mod 6 + 1).ToArray()
    End Function

    ''' <summary>Venues that hold no races today, their venue files deleted.</summary>
    Private Shared Function Unused(o As Object) As List(Of String)
        Dim f As Form1 = o
        ' Venue codes 01 to 24 missing from today's list, in ascending order; their .dat files are
        ' deleted so that the next recording or read starts with no file.
        Dim l = Enumerable.Range(1, 24).Select(Function(v) v.ToString("00")).Where(Function(v) Not f.ListBox5.Items.Cast(Of String)().Any(Function(s) s.StartsWith(v))).ToList()
        l.ForEach(Sub(v) File.Delete(Path.Combine(Program.Dir, "c:\mkt\dat\" & v & ".dat")))
        Return l
    End Function

    ' M2
    <Test>
    Public Sub StartUpRecordsTheWeeksResults()
        Program.Fresh()
        Dim f As Form1 = Program.Start()
        Assert.That(Program.Text("c:\mkt\dat\kiroku.txt"), [Is].EqualTo(Yesterday))
        Dim k As String() = Program.Lines("c:\mkt\fil\k" & Yesterday & ".txt")
        Dim vv As String = k(0).Substring(0, 2), code As String = k(6).Substring(8, 4)
        Assert.That(File.Exists(Path.Combine(Program.Dir, "c:\mkt\dat\" & vv & ".dat")))
        Assert.That(File.Exists(Path.Combine(Program.Dir, "c:\mkt\dat\n" & vv & ".dat")))
        ' Racer files sit in a folder named by the code's first digit: code 4321 is in
        ' dat\4000\4321.txt.
        Assert.That(File.Exists(Path.Combine(Program.Dir, "c:\mkt\dat\" & code.Substring(0, 1) & "000\" & code & ".txt")))
    End Sub

    ' M5, and a venue with no file
    <Test>
    Public Sub DemeGridCountsTheVenuesRecordedRaces()
        Dim f As Form1 = Program.Warm()
        Dim vv As String = Unused(f)(0)
        ' Races 1–4 finish 1-2-3, races 5–7 1-3-2, races 8–10 2-1-4 and races 11–12 4-5-6. Boats 1
        ' to 4 therefore win 7, 3, 0 and 2 times, and 1-2-3 comes four times, as the expected
        ' texts count.
        Dim orders As Integer()() = {New Integer() {1, 2, 3, 4, 5, 6}, New Integer() {1, 3, 2, 4, 5, 6}, New Integer() {2, 1, 4, 3, 5, 6}, New Integer() {4, 5, 6, 1, 2, 3}}
        ' Index 0 is blank because boats are numbered 1 to 6.
        Dim codes As String() = {"", "6101", "6102", "6103", "6104", "6105", "6106"}
        Program.WriteK("991201", vv, codes, Function(r) orders(If(r <= 4, 0, If(r <= 7, 1, If(r <= 10, 2, 3)))))
        ' filxk names the k-file that 成績書く records.
        Program.SetField(f, "filxk", "991201")
        Program.Run(f, "成績書く")
        Program.SetField(f, "Fbs", vv)
        Program.Click(f.Label867)
        Assert.That(f.Label860.Text, [Is].EqualTo("12レース"))
        Assert.That({f.Label861.Text, f.Label862.Text, f.Label863.Text, f.Label864.Text}, [Is].EqualTo({"7", "3", "0", "2"}))
        Assert.That({f.Label873.Text, f.Label872.Text, f.Label938.Text}, [Is].EqualTo({"4", "3", "3"}))
        Assert.That({f.Label876.Text, f.Label885.Text, f.Label1005.Text, f.Label875.Text}, [Is].EqualTo({"4", "3", "3", "0"}))
        Assert.That(f.ListBox20.Items, Has.Member("1-2-3  4"))

        ' The second unused venue never had a file written, so the grid reads no races and stays
        ' blank.
        Program.SetField(f, "Fbs", Unused(f)(1))
        Program.Click(f.Label867)
        Assert.That(f.Label861.Text, [Is].Empty)
        Assert.That(f.Label860.Text, [Is].Empty)
    End Sub

    ' 選手データ読む through race detail, and a racer with no file
    <Test>
    Public Sub RaceDetailReadsTheRacersRecordedRaces()
        Program.Fresh()
        ' With today in kiroku.txt the start records nothing: the test's races are all on file.
        File.WriteAllText(Path.Combine(Program.Dir, "c:\mkt\dat\kiroku.txt"), Today.ToString("yyMMdd"))
        Dim f As Form1 = Program.Warm()
        Dim vv As String = f.ListBox5.Items(0).ToString().Substring(0, 2)
        Dim b As String() = Program.Lines("c:\mkt\fil\b" & Today.ToString("yyMMdd") & ".txt")
        Dim head As Integer = Array.FindIndex(b, Array.IndexOf(b, vv & "BBGN"), Function(l) l.StartsWith("　１Ｒ"))
        ' Boat i's code is characters 2–5 of the line head+4+i, so boat 1 is read from head+5.
        Dim codes As String() = Enumerable.Range(0, 7).Select(Function(i) If(i = 0, "", b(head + 4 + i).Substring(2, 4))).ToArray()
        ' Boat 6 is recorded under another code, so today's sixth entrant has no recorded races
        ' and no file.
        codes(6) = "6999"
        Program.WriteK(Yesterday, vv, codes, AddressOf Round)
        ' Boat 1's lines of races 2 to 11 end before the start timing: races 1 and 12 give his.
        Dim k As String() = Program.Lines("c:\mkt\fil\k" & Yesterday & ".txt")
        ' A race takes 20 lines after the 3 header lines, so race r starts at 3+20(r-1): race 2 at
        ' 23, and race 11 ends at 222. Only entrant lines are longer than 44, and character 6 is
        ' the boat, so only boat 1's lines are cut.
        For j As Integer = 23 To 222
            If k(j).Length > 44 AndAlso k(j).Substring(6, 1) = "1" Then k(j) = k(j).Substring(0, 44)
        Next
        File.WriteAllLines(Path.Combine(Program.Dir, "c:\mkt\fil\k" & Yesterday & ".txt"), k)
        Program.SetField(f, "filxk", Yesterday)
        Program.Run(f, "成績書く")

        ' Race 01 of the first venue is shown, with each racer read from his file.
        f.ListBox4.Items.Add(Program.Lines("c:\mkt\fil\rtm.txt").First(Function(l) l.Substring(6, 2) = vv And l.Substring(10, 2) = "01"))
        f.ListBox4.SelectedIndex = 0
        Dim Lab = Function(n As String) CType(Program.Field(f, n), Label())
        For i As Integer = 1 To 5
            Assert.That(Lab("lssu")(i).Text, [Is].EqualTo("5.17"), "rate, boat " & i)
            Assert.That(Lab("lb1")(i - 1).Text & Lab("lt1")(i - 1).Text, [Is].EqualTo("217"))
            ' Each boat starts with timing 10+i in every race, so both start labels read 10+i. For
            ' boat 1, only races 1 and 12 kept that timing.
            Assert.That(Lab("lhst1")(i).Text & Lab("lhst2")(i).Text, [Is].EqualTo((10 + i) & "" & (10 + i)))
            Assert.That(Lab("ltt")(i - 1).Text, [Is].EqualTo("6.7" & i))
            Assert.That(Lab("lst")(i - 1).Text & " " & Lab("lstim")(i).Text, [Is].EqualTo("1.51.0 1:51.0"))
            Assert.That(Lab("lc" & i)(0).Text & Lab("lj" & i)(0).Text & Lab("ls" & i)(0).Text, [Is].EqualTo(i & "" & i & (10 + i)))
            Assert.That(Lab("lznt")(i).Text, [Is].EqualTo(StrConv(CStr(i Mod 6 + 1), VbStrConv.Wide)))
        Next
        ' Boat 6's racer has no file, so his labels stay empty.
        Assert.That(Lab("lssu")(6).Text & Lab("lhst1")(6).Text & Lab("lc6")(0).Text, [Is].Empty)
    End Sub

    ' M11, at 21:30
    <Test, Category("Evening")>
    Public Sub EveningRecordingThenTomorrowsProgramme()
        Dim f As Form1 = Program.Warm()
        ' Label621 opens the recording panel, which shows the last recorded date followed by まで記録.
        Program.Click(f.Label621)
        Assert.That(f.Panel19.Visible)
        Assert.That(f.Label620.Text, [Is].EqualTo(Program.Lines("c:\mkt\dat\kiroku.txt").Last() & "まで記録"))
        ' Button5 records up to today and then loads tomorrow's programme, whose venues fill
        ' ListBox5 in file order.
        Program.Click(f.Button5)
        Assert.That(Program.Text("c:\mkt\dat\kiroku.txt"), [Is].EqualTo(Today.ToString("yyMMdd")))
        Dim b As String() = Program.Lines("c:\mkt\fil\b" & Today.AddDays(1).ToString("yyMMdd") & ".txt")
        Assert.That(f.ListBox5.Items.Cast(Of String)().Select(Function(s) s.Substring(0, 2)), [Is].EqualTo(b.Where(Function(l) l.EndsWith("BBGN")).Select(Function(l) l.Substring(0, 2))))
        ' A race of tomorrow's, chosen in the venue's list, shows its entrants.
        f.ListBox5.SelectedIndex = 0
        f.ListBox1.SelectedIndex = 0
        Dim head As Integer = Array.FindIndex(b, Array.IndexOf(b, f.ListBox5.Text.Substring(0, 2) & "BBGN"), Function(l) l.StartsWith("　１Ｒ"))
        ' The first entrant line of tomorrow's race 1 sits five lines below its head; its
        ' characters 6–9 are the first boat's name label.
        Assert.That(CType(Program.Field(f, "lna"), Label())(1).Text, [Is].EqualTo(b(head + 5).Substring(6, 4)))
    End Sub
End Class
