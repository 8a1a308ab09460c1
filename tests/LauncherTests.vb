' The launcher, run as its start runs it (run.sh laid it out in ./launcher), against the update
' server stand-in.
<TestFixture>
Public Class LauncherTests
    Private Shared ReadOnly Home As String = Path.Combine(TestContext.CurrentContext.TestDirectory, "launcher")
    Private Shared ReadOnly Ftp As String = Path.Combine(Environment.GetEnvironmentVariable("BKEN_FTP_ROOT"), "reap/filp/bken3")

    ''' <summary>Empties the install place but for the launcher's own files, sets the server's
    ''' version, runs the launcher and waits for it to end.</summary>
    Private Shared Sub Launch(serverVersion As String, Optional installed As String = Nothing)
        For Each f As String In Directory.GetFileSystemEntries(Home)
            Dim n As String = Path.GetFileName(f)
            If n.StartsWith("c:\") Or n.StartsWith("C:\") Then
                If Directory.Exists(f) Then Directory.Delete(f, True) Else File.Delete(f)
            End If
        Next
        If installed IsNot Nothing Then
            Directory.CreateDirectory(Path.Combine(Home, "C:\mkt\dat\"))
            File.WriteAllText(Path.Combine(Home, "c:\mkt\bken4.exe"), installed)
        End If
        File.WriteAllText(Path.Combine(Ftp, "bken3-vfil/vfbken3.txt"), serverVersion & vbCrLf)
        Dim p As Process = Process.Start(New ProcessStartInfo("mono", "setup/bken-st.exe") With {.WorkingDirectory = Home, .UseShellExecute = False})
        Assert.That(p.WaitForExit(60000), "the launcher ends")
    End Sub

    Private Shared Function Has(name As String) As Boolean
        Return File.Exists(Path.Combine(Home, name))
    End Function

    <TearDown>
    Public Sub StopMain()
        Process.Start("pkill", "-f bken4.exe").WaitForExit()
    End Sub

    ' L1 and L3: a first run installs and starts the main program.
    <Test>
    Public Sub FirstRunSetsUpInstallsAndStartsTheMainProgram()
        For Each u As String In Directory.GetFiles(Path.Combine(Ftp, "bken3-txt"))
            File.Delete(u)
        Next
        Launch("4.01")
        Assert.That(Directory.Exists(Path.Combine(Home, "C:\mkt\dat\7000")))
        Assert.That(Has("C:\mkt\fil\mp1.wav") And Has("C:\mkt\fil\mp2.wav") And Has("c:\mkt\myfil\bken3.txx"))
        Dim up As String() = Directory.GetFiles(Path.Combine(Ftp, "bken3-txt"))
        Assert.That(up.Length, [Is].EqualTo(1))
        Assert.That(Path.GetFileName(up(0)), Does.StartWith("Bken3-"))
        Assert.That(File.ReadAllText(up(0)), Does.Contain(Environment.UserName))
        Assert.That(Has("C:\mkt\fil\rs35.txt"), [Is].False, "the uploaded user file is not left behind")
        Assert.That(File.ReadAllText(Path.Combine(Home, "C:\mkt\fil\vfbken3.txx")), [Is].EqualTo("3.0"))
        Assert.That(File.ReadAllBytes(Path.Combine(Home, "c:\mkt\bken4.exe")), [Is].EqualTo(File.ReadAllBytes(Path.Combine(Home, "setup\bken4.exe"))))
        ' The main program starts in the same folder: its start writes its version file.
        Dim t As Date = Now.AddSeconds(60)
        While Not Has("C:\mkt\fil\vfbken4.txx") And Now < t
            Threading.Thread.Sleep(500)
        End While
        Assert.That(Has("C:\mkt\fil\vfbken4.txx"), "the main program started")
    End Sub

    ' L2: a newer version on the server is fetched and unpacked; an older one is not.
    <Test>
    Public Sub NewerServerVersionIsFetchedAndUnpackedOlderIsNot()
        Launch("2.0", "old")
        Assert.That(File.ReadAllText(Path.Combine(Home, "c:\mkt\bken4.exe")), [Is].EqualTo("old"))
        Assert.That(Has("c:\mkt\bken3.lzh"), [Is].False)
        Assert.That(File.ReadAllText(Path.Combine(Home, "c:\mkt\fil\ti.txt")), [Is].EqualTo("bken3"))

        Launch("4.01", "old")
        Assert.That(Has("c:\mkt\bken3.lzh"), [Is].False, "the archive is removed once unpacked")
        Assert.That(File.ReadAllBytes(Path.Combine(Home, "c:\mkt\bken4.exe")), [Is].EqualTo(File.ReadAllBytes(Path.Combine(Home, "setup\bken4.exe"))))

        ' Versions compare as numbers: 10.0 is newer than 3.0.
        Launch("10.0", "old")
        Assert.That(File.ReadAllBytes(Path.Combine(Home, "c:\mkt\bken4.exe")), [Is].EqualTo(File.ReadAllBytes(Path.Combine(Home, "setup\bken4.exe"))))
    End Sub
End Class
