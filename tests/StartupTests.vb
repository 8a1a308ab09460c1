Imports WindowsApplication1

<TestFixture>
Public Class StartupTests
    ' M1: a first start in an empty install place.
    <Test>
    Public Sub FirstStartWritesVersionFolderTreeTrialCountAndLicenceMessage()
        Program.Fresh()
        Dim f As Form1 = Program.Start()
        Assert.That(Program.Text("C:\mkt\fil\vfbken4.txx"), [Is].EqualTo("4.01"))
        Assert.That(Directory.Exists(Path.Combine(Program.Dir, "C:\mkt\dat\5000")))
        Assert.That(Directory.Exists(Path.Combine(Program.Dir, "C:\mkt\fil\sk\")))
        Dim ky = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("btken3\bk\sub")
        Assert.That(ky.GetValue("kai2"), [Is].EqualTo(1))
        Assert.That(f.TextBox1.Text, [Is].EqualTo(Today.AddDays(6) & "日までご利用できます"))
        Assert.That(f.Text, Does.StartWith("必勝舟券「ボーケン4」 Ver 4.01"))
        ' The licence server refuses, so the trial is not confirmed and the gated jobs stay shut.
        Assert.That(Module1.pass, [Is].EqualTo(0))
    End Sub
End Class
