Imports System
Imports System.IO
Imports System.IO.Compression
Imports System.Net
Imports System.Net.Mail
Imports Microsoft.Win32
Imports System.Diagnostics
Imports System.Windows.Forms

''' <summary>
''' Runs a trial-and-registration check for the application. It keeps a use counter, a last-use date
''' and a password under a current-user registry key, and shares them through the module-level
''' Filurl, Filc, Filhis, Filpas and pass values. pas書く counts distinct days of use and, while the
''' count is below 8, shows the remaining days on Form1 and checks a version file on the FTP server.
''' Button1 leads to ダウンpx, which downloads a file named after the 8-character password; when its
''' status is 2, ダウンpx stores the password and uploads an updated record. Every routine uses On
''' Error Resume Next, so a failed step is skipped and later steps run with whatever values are
''' left.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Status number from the first line of the downloaded password file; 2 allows registration,
    ''' and the value is raised before being uploaded back.
    ''' </summary>
    Dim pkz As Integer
    ''' <summary>
    ''' Second and third lines of the downloaded password file, copied unchanged into the uploaded
    ''' record.
    ''' </summary>
    Dim phz As String
    Dim pnm As String

    ''' <summary>
    ''' Loads the saved counter, last-use date and password into the shared fields and shows the
    ''' password in TextBox1; returns early when the registry key does not exist yet.
    ''' </summary>
    Public Sub レジストリ読む()
        On Error Resume Next

        Dim ky As RegistryKey

        ky = Registry.CurrentUser.OpenSubKey(Filurl)
        Dim folderName1 As String = "c:\mkt\myfil\"
        If ky Is Nothing Then
            Return
        End If

        Dim mxz As String = CType(ky.GetValue("string"), String)
        Dim kaix As Integer = CType(ky.GetValue("kai2"), Integer)
        Dim hisx As String = CType(ky.GetValue("his"), String)
        Dim pasvx As String = CType(ky.GetValue("pasv"), String)
        Dim paswx As String = CType(ky.GetValue("pasw"), String)

        ky.Close()

        Dim filenam As String = folderName1 & "pasw.txx"
        Dim Filnox As Integer = FreeFile()
        ' The value read from pasw.txx is replaced right after by the registry value, so the
        ' registry value wins.
        FileOpen(Filnox, filenam, OpenMode.Input)

        Input(Filnox, Filpas)
        FileClose(Filnox)

        Filpas = paswx
        TextBox1.Text = Filpas
        Filc = kaix
        Filhis = hisx
        If Len(Filpas) = 8 Then
        End If
    End Sub
    ''' <summary>
    ''' Counts days of use: the counter goes up only when the stored date differs from today, so
    ''' several runs on the same day count once.
    ''' </summary>
    Public Sub pas書く()
        On Error Resume Next
        Dim dt1 As System.DateTime = System.DateTime.Now
        ' pass = 1 means a check already succeeded in this session, so nothing is counted again.
        If pass = 1 Then Return

        Dim now11 As System.DateTime
        Dim dt As String

        now11 = CType(Today, System.DateTime)
        ' dt receives today's date converted to a string, so the comparison with Filhis compares
        ' date strings in the current culture's format.
        dt = now11.AddDays(0)

        Dim ky As RegistryKey = Registry.CurrentUser.CreateSubKey(Filurl)

        If Filhis <> dt Then
            Filc = Filc + 1
            ky.SetValue("kai2", Filc)
        End If
        If Len(TextBox1.Text) = 8 Then
            Filpas = TextBox1.Text
        End If

        ky.SetValue("his", dt)
        ky.Close()

        ' Example: with Filc = 3 the message shows today plus 4 days; at Filc = 7 it shows today,
        ' and from 8 on the trial is shown as ended.
        If Filc < 8 Then
            now11 = CType(Today, System.DateTime)
            Form1.TextBox1.Text = now11.AddDays(Val(7 - Filc)) & "日までご利用できます"
            pass = 1
            ' The condition is true right after the assignment, so the version check runs during
            ' the trial; ダウンv sets pass back to 0 unless the version file matches.
            If pass = 1 Then ダウンv()

        End If
        If Filc >= 8 Then
            Form1.TextBox1.Text = "終了しました"
            pass = 0
        End If
    End Sub
    ''' <summary>
    ''' Takes the password from TextBox1, and only an 8-character value goes on to the server check.
    ''' </summary>
    Public Sub pas書く2()
        On Error Resume Next
        Dim dt1 As System.DateTime = System.DateTime.Now
        Dim dtx As String = dt1.ToString("yyMMdd")
        Dim ky As RegistryKey = Registry.CurrentUser.CreateSubKey(Filurl)

        Filpas = TextBox1.Text
        ky.Close()

        If Len(Filpas) = 8 Then
            ダウンpx()
        End If
    End Sub

    ''' <summary>
    ''' Empties dn.txt, downloads the server file named after the password over it, reads its lines
    ''' into zn starting at index 1, and branches on the first line.
    ''' </summary>
    Public Sub ダウンpx()
        On Error Resume Next
        Dim webClient As New System.Net.WebClient
        Dim nr As Integer
        Dim zn(10) As String

        Dim dt1 As System.DateTime = System.DateTime.Now
        Dim dts As String = dt1.ToString("yyMMdd")
        Dim usnm As String
        Dim fcnm As String

        usnm = SystemInformation.UserDomainName
        fcnm = usnm
        usnm = Environment.UserName
        pass = 0

        Dim filenam As String = "C:\mkt\myfil\dn.txt"
        Dim Filnox As Integer = FreeFile()

        ' Writing an empty dn.txt first means a failed download leaves an empty file, so zn(1)
        ' stays empty, pkz becomes 0 and the refusal branch runs.
        FileOpen(Filnox, filenam, OpenMode.Output)
        Print(Filnox, "")
        FileClose(Filnox)
        pass = 0

        Dim url As String = "ftp://ftp.files.example/data/filp/bken3/bken3-pas/" _
           & Filpas & ".txt"

        webClient.Credentials = New System.Net.NetworkCredential("ftpuser", "YOUR_FTP_PASSWORD")
        webClient.DownloadFile(url, "C:\mkt\myfil\dn.txt")
        webClient.Dispose()

        zn(1) = ""

        filenam = "C:\mkt\myfil\dn.txt"

        Filnox = FreeFile()
        FileOpen(Filnox, filenam, OpenMode.Input)

        ' zn holds indexes 0 to 10, so lines past the tenth raise an error that On Error Resume
        ' Next passes over.
        Do While Not EOF(Filnox)
            Dim zn3 As String = LineInput(Filnox)
            nr = nr + 1
            Trace.WriteLine(zn3)
            zn(nr) = zn3
        Loop
        FileClose(Filnox)
        pass = 0

        pkz = Val(zn(1))
        phz = zn(2)
        pnm = zn(3)
        ' Status 2 accepts: the password is saved under pasw, pkz becomes 3 and is uploaded
        ' through アップp, so a later lookup of the same password no longer finds 2 and is refused.
        If pkz = 2 Then
            Dim ky As RegistryKey = Registry.CurrentUser.CreateSubKey(Filurl)
            pass = 1
            Form1.TextBox1.Text = "登録完了"
            Filpas = TextBox1.Text
            ky.SetValue("pasw", Filpas)
            ky.Close()

            pkz = pkz + 1
            アップp()
            ' pkz is 3 at this point, so アップp2 does not run on this path.
            If pkz = 4 Then アップp2()
            My.Computer.Audio.Play("C:\mkt\fil\mp1.wav", AudioPlayMode.Background)
            MsgBox("登録完了！")
        Else
            My.Computer.Audio.Play("C:\mkt\fil\mp2.wav", AudioPlayMode.Background)
            MsgBox("登録に失敗しました。又はこれ以上登録できません。")

        End If

        ' The downloaded copy is removed whichever branch ran.
        System.IO.File.Delete("C:\mkt\myfil\dn.txt")
    End Sub
    ''' <summary>
    ''' Writes a four-line record (status, the two copied lines, and
    ''' SystemInformation.UserDomainName) to rs35.txt in FolderName0, uploads it over the server
    ''' file named after the password, then deletes the local files.
    ''' </summary>
    Public Sub アップp()
        On Error Resume Next
        Dim webClient1 As New System.Net.WebClient
        Dim filenam As String
        Dim filenam8 As String
        Dim kykx As String
        Dim dt1 As System.DateTime = System.DateTime.Now
        Dim fcnum As String
        Dim fcnm As String
        Dim usnm As String
        usnm = SystemInformation.UserDomainName
        fcnm = usnm
        usnm = Environment.UserName
        Dim Filnox As Integer = FreeFile()
        filenam8 = "rs35.txt"
        Dim now11 As System.DateTime
        Dim now13 As System.DateTime
        now11 = CType(Today, System.DateTime)
        kykx = now11.AddDays(31)

        FileOpen(Filnox, FolderName0 & "\" & filenam8, OpenMode.Output)
        PrintLine(Filnox, pkz)
        PrintLine(Filnox, phz)
        PrintLine(Filnox, pnm)
        PrintLine(Filnox, fcnm)
        FileClose(Filnox)
        fcnum = dt1.ToString("yyMMddHHmm")
        filenam = "ftp://ftp.files.example/data/filp/bken3/bken3-pas/" & Filpas & ".txt"
        webClient1.Credentials = New System.Net.NetworkCredential("ftpuser", paswftp)

        webClient1.UploadFile(filenam, FolderName0 & "\" & filenam8)
        webClient1.Dispose()

        System.IO.File.Delete(FolderName0 & "\rs3.txt")

        System.IO.File.Delete(FolderName0 & "\" & filenam8)
    End Sub
    ''' <summary>
    ''' Builds the same record as アップp, but with the Windows user name as the fourth line and a
    ''' different server folder; its deletes target the fil subfolder of FolderName0.
    ''' </summary>
    Public Sub アップp2()
        On Error Resume Next
        Dim webClient1 As New System.Net.WebClient
        Dim filenam As String
        Dim filenam8 As String
        Dim kykx As String
        Dim dt1 As System.DateTime = System.DateTime.Now
        Dim fcnum As String
        Dim fcnm As String
        Dim usnm As String
        usnm = SystemInformation.UserDomainName
        fcnm = usnm
        usnm = Environment.UserName
        Dim Filnox As Integer = FreeFile()
        filenam8 = "rs35.txt"
        Dim now11 As System.DateTime
        Dim now13 As System.DateTime
        now11 = CType(Today, System.DateTime)
        kykx = now11.AddDays(365)

        FileOpen(Filnox, FolderName0 & "\" & filenam8, OpenMode.Output)
        PrintLine(Filnox, pkz)
        PrintLine(Filnox, phz)
        PrintLine(Filnox, pnm)
        PrintLine(Filnox, usnm)
        FileClose(Filnox)
        fcnum = dt1.ToString("yyMMddHHmm")
        filenam = "ftp://ftp.files.example/data/filp/bken3-pas/" & Filpas & ".txt"
        webClient1.Credentials = New System.Net.NetworkCredential("ftpuser", paswftp)
        webClient1.UploadFile(filenam, FolderName0 & "\" & filenam8)
        webClient1.Dispose()

        System.IO.File.Delete(FolderName0 & "\fil\rs3.txt")

        System.IO.File.Delete(FolderName0 & "\fil\" & filenam8)
    End Sub
    ''' <summary>
    ''' Downloads the password file into FolderName0 and marks the session as registered when the
    ''' file's second line is greater than today's date string.
    ''' </summary>
    Public Sub ダウンp()
        On Error Resume Next

        Dim webClient As New System.Net.WebClient
        Dim cnn As String
        Dim nr As Integer
        Dim zn(10) As String
        Dim dt As String
        Dim dt1 As System.DateTime = System.DateTime.Now
        Dim usnm As String
        Dim fcnm As String

        usnm = SystemInformation.UserDomainName
        fcnm = usnm
        usnm = Environment.UserName
        pass = 0

        Dim url As String = "ftp://ftp.files.example/data/filp/bken3/bken3-pas/" _
           & Filpas & ".txt"
        webClient.Credentials = New System.Net.NetworkCredential("ftpuser", "YOUR_FTP_PASSWORD")
        webClient.DownloadFile(url, FolderName0 & "\dn.txt")
        webClient.Dispose()

        zn(1) = ""

        Dim filenam As String = FolderName0 & "\dn.txt"
        Dim Filnox As Integer = FreeFile()
        If IO.File.Exists(filenam) Then
            FileOpen(Filnox, filenam, OpenMode.Input)

            Do While Not EOF(Filnox)
                Dim zn3 As String = LineInput(Filnox)
                nr = nr + 1
                Trace.WriteLine(zn3)
                zn(nr) = zn3
            Loop
            FileClose(Filnox)

            ' The second read continues nr from where the first one stopped, so its lines land in
            ' later slots and zn(1) to zn(3) keep the first read's values.
            FileOpen(Filnox, filenam, OpenMode.Input)

            Do While Not EOF(Filnox)
                Dim zn3 As String = LineInput(Filnox)
                nr = nr + 1
                Trace.WriteLine(zn3)
                zn(nr) = zn3
            Loop
            FileClose(Filnox)
            pass = 0

            Dim now11 As System.DateTime
            now11 = CType(Today, System.DateTime)
            cnn = now11.AddDays(0)

            ' zn(2) and cnn are both strings, so this compares text, not calendar dates.
            If zn(2) > cnn Then
                If zn(2) > cnn Then
                    pass = 1
                    Form1.TextBox1.Text = "登録済"
                End If
            End If

        End If
    End Sub

    Public Sub ftp()

    End Sub
    ''' <summary>
    ''' Downloads ver.txt and sets pass to 1 only when its first line is 3.0 or 4.0; if the download
    ''' or read fails, zn(1) stays empty and pass stays 0.
    ''' </summary>
    Public Sub ダウンv()
        On Error Resume Next
        Dim nr As Integer
        Dim zn(10) As String
        pass = 0
        Dim url As String = "ftp://ftp.files.example/data/filp/bken3/bken3-vfil/ver.txt"
        Dim webClient As New System.Net.WebClient

        webClient.Credentials = New System.Net.NetworkCredential("ftpuser", "YOUR_FTP_PASSWORD")
        webClient.DownloadFile(url, FolderName0 & "\dn.txt")
        webClient.Dispose()
        zn(1) = ""

        Dim filenam As String = FolderName0 & "\dn.txt"
        Dim Filnox As Integer = FreeFile()
        If IO.File.Exists(filenam) Then
            FileOpen(Filnox, filenam, OpenMode.Input)

            Do While Not EOF(Filnox)
                Dim zn3 As String = LineInput(Filnox)
                nr = nr + 1
                Trace.WriteLine(zn3)
                zn(nr) = zn3
            Loop
            FileClose(Filnox)
        End If

        If zn(1) = "3.0" Or zn(1) = "4.0" Then
            pass = 1
        End If
    End Sub
    ''' <summary>
    ''' Both message boxes only warn and do not stop the click, so pas書く2 runs anyway; it contacts
    ''' the server only for an 8-character entry.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("パスワードを入力してください")
        End If

        If Len(TextBox1.Text) <> 8 Then
            MsgBox("パスワードが違います")
        End If

        pas書く2()

    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
