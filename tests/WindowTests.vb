Imports WindowsApplication1

' The searches, the racer table, the panels and the exit, through Form1 at 13:00.
<TestFixture>
Public Class WindowTests
    Private f As Form1

    <SetUp>
    Public Sub StartWarm()
        f = Program.Warm()
    End Sub

    ' M9: today's races whose predicted top three is 1-2-3, cached for the day.
    <Test>
    Public Sub Search12ListsPredicted123RacesAndCachesThem()
        File.Delete(Path.Combine(Program.Dir, "c:\mkt\fil\s123.txx"))
        Program.Click(f.Button22)
        Dim rows As String() = f.ListBox4.Items.Cast(Of String)().ToArray()
        Dim cache As String() = Program.Lines("c:\mkt\fil\s123.txx")
        Assert.That(cache(0), [Is].EqualTo(Today.ToString("yyMMdd")))
        Assert.That(cache.Skip(1), [Is].EqualTo(rows))
        If rows(0) <> "該当するレースはありません" Then
            Assert.That(rows.All(Function(r) Program.Lines("c:\mkt\fil\rtm.txt").Any(Function(l) l.Substring(0, 12) = r.Substring(0, 12))))
        End If
        ' The same day the cache is read again, and lists the same races.
        Program.Click(f.Button22)
        Assert.That(f.ListBox4.Items.Cast(Of String)().Select(Function(r) r.Substring(0, 12)), [Is].EqualTo(rows.Select(Function(r) r.Substring(0, 12))))
    End Sub

    ' M9: a cache from another day is not used.
    <Test>
    Public Sub Search12IgnoresYesterdaysCache()
        File.WriteAllLines(Path.Combine(Program.Dir, "c:\mkt\fil\s123.txx"), {Today.AddDays(-1).ToString("yyMMdd"), "10:00 99# 01 stale"})
        Program.Click(f.Button22)
        Assert.That(f.ListBox4.Items.Cast(Of String)().Any(Function(r) r.Contains("99#")), [Is].False)
        Assert.That(Program.Lines("c:\mkt\fil\s123.txx")(0), [Is].EqualTo(Today.ToString("yyMMdd")))
    End Sub

    ' M10: the boat-1 filter search; its cache and the month's day marker.
    <Test>
    Public Sub Search122ListsRacesCachesThemAndMarksTheDay()
        File.Delete(Path.Combine(Program.Dir, "c:\mkt\fil\s2go.txx"))
        Program.Click(f.Button3)
        Assert.That(Program.Lines("c:\mkt\fil\s2go.txx")(0), [Is].EqualTo(Today.ToString("yyMMdd")))
        Assert.That(f.ListBox4.Items.Count, [Is].GreaterThan(0))
        Assert.That(File.Exists(Path.Combine(Program.Dir, "C:\mkt\fil\sk\A" & Today.ToString("yyMM") & ".dat")))
    End Sub

    ' M12: the venue's racers, one row each; a row copied; a column sort.
    <Test>
    Public Sub RacerTableListsSortsAndCopiesRows()
        f.ListBox5.SelectedIndex = 0
        Program.Click(f.Button32)
        Dim rows As String() = f.ListBox19.Items.Cast(Of String)().ToArray()
        Assert.That(rows.Length, [Is].GreaterThan(6))
        Assert.That(rows.Select(Function(r) r.Substring(0, 4)).Distinct().Count(), [Is].EqualTo(rows.Length))
        f.ListBox19.SelectedIndex = 1
        Assert.That(f.TextBox3.Text, [Is].EqualTo(rows(1)))
        Dim sortBy As Reflection.MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        sortBy.Invoke(f.LinkLabel2, {New LinkLabelLinkClickedEventArgs(Nothing)})
        Assert.That(f.ListBox19.Items.Count, [Is].EqualTo(rows.Length))
        ' Another column's sort reorders the same rows and changes none.
        sortBy.Invoke(f.LinkLabel5, {New LinkLabelLinkClickedEventArgs(Nothing)})
        Assert.That(f.ListBox19.Items.Cast(Of String)(), [Is].EquivalentTo(rows))
    End Sub

    ' M14: panels and toggles.
    <Test>
    Public Sub PanelsAndTogglesShowWhatTheyName()
        Program.Click(f.Label23)
        Assert.That(f.Panel22.Visible)
        Program.Click(f.Label1221)
        Program.Click(f.Label72)
        Assert.That(f.Panel22.Visible, [Is].False)
        Dim lhst1 = CType(Program.Field(f, "lhst1"), Label())
        Program.Click(f.Button12)
        Assert.That(lhst1(1).Visible And f.Button12.Text = "モーター")
        Program.Click(f.Button12)
        Assert.That(lhst1(1).Visible, [Is].False)
        Dim left As Integer = f.Panel10.Left
        Program.Click(f.Button29)
        Assert.That(f.Panel10.Left, [Is].EqualTo(left - 50))
        Program.Click(f.Button30)
        Assert.That(f.Panel10.Left, [Is].EqualTo(left))
        f.Left = 100
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
        Assert.That(f.Location, [Is].EqualTo(New Drawing.Point(0, 0)))
    End Sub
End Class
