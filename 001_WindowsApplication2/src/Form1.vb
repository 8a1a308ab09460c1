Imports System.Net
Imports System.IO

''' <summary>
''' Form1_Load runs the whole launch flow and then closes the form, so the window never stays on
''' screen: it ensures the folders exist, fetches the wav files if mp1.wav is missing, writes the
''' first-run marker and uploads once, writes ti.txt, then either checks for an update and starts
''' bken4.exe or copies bken4.exe from the startup folder.
''' </summary>
Public Class Form1
    
    ''' <summary>
    ''' Holds the wav files, the version file vfbken3.txx and the temporary files rs35.txt and
    ''' dn.txt; several methods share it.
    ''' </summary>
    Public FolderName0 As String = "C:\mkt\fil"
    ''' <summary>
    ''' Root folder where bken4.exe is started from and where ダウンkt puts and extracts the archive.
    ''' </summary>
    Dim File0 As String = "c:\mkt"
    ''' <summary>
    ''' ダウンkt calls this with a command line and a 256-character buffer, and passes 256 as the size.
    ''' </summary>
    Private Declare Function Unlha Lib "unlha32.dll" (ByVal hWindows As IntPtr, ByVal CmdLine As String, ByVal Console As String, ByVal size As Integer) As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, a failing step such as a missing file or a network error is
        ' skipped and the next step still runs.
        On Error Resume Next

        Call フォルダの有無kt()

        ' The absence of bken3.txx marks a first run, so アップ runs only once for as long as the
        ' marker file exists.
        Dim myfn As String = File0 & "\myfil\bken3.txx"
        Dim myp1d As String = FolderName0 & "\mp1.wav"
        If File.Exists(myp1d) = True Then

        Else
            ' Only mp1.wav is checked, but wavダウン fetches both mp1.wav and mp2.wav.
            Call wavダウン()
        End If

        Dim myfno As Integer

        If File.Exists(myfn) = True Then

      
        Else

            myfno = FreeFile()
            FileOpen(myfno, myfn, OpenMode.Output)
            PrintLine(myfno, "ボーケン3")
            FileClose(myfno)
            Call アップ ()
        End If


        ' ti.txt is overwritten on every start, and Print writes "bken3" with no line break.
        myfn = "c:\mkt\fil\ti.txt"
        myfno = FreeFile()
        Dim tio As String = "bken3"
        FileOpen(myfno, myfn, OpenMode.Output)
        Print(myfno, tio)
        FileClose(myfno)




        If File.Exists(File0 & "\bken4.exe") = True Then
            ' vfkt may replace bken4.exe with a newer copy before it is started on the next line.
            vfkt()

            System.Diagnostics.Process.Start(File0 & "\bken4.exe", True)
        Else

            ' Records "3.0" as the local version, so the next vfkt comparison starts from 3.0.
            Dim fn As String = FolderName0 & "\vfbken3.txx"
            Dim fno As Integer = FreeFile()
            FileOpen(fno, fn, OpenMode.Output)
            Print(fno, "3.0")
            FileClose(fno)

            Cursor.Current = Cursors.WaitCursor

            Dim str As String
            '実行ファイルのパスを取得する
            str = Application.StartupPath


            ' File.Copy here does not overwrite, and this branch runs only when the target does
            ' not exist.
            File.Copy(str & "\bken4.exe", File0 & "\bken4.exe")
            System.Diagnostics.Process.Start(File0 & "\bken4.exe")
            'カーソルを通常の形状にする
            Cursor.Current = Cursors.Default
            ' Calling End after Me.Close ends the whole process.
            Me.Close()
            End
        End If

        Me.Close()
        End

    End Sub
    ''' <summary>
    ''' Writes the user name and domain to rs35.txt, uploads it under a timestamped name, then
    ''' deletes the local copy.
    ''' </summary>
    Sub アップ()
        On Error Resume Next

        On Error Resume Next
        Dim FTPClient1 As New System.Net.WebClient
        Dim dt As DateTime = DateTime.Now
        Dim Domain As String = System.Windows.Forms.SystemInformation.UserDomainName()
        Dim pcno As String
        pcno = Domain
        Dim sta As String
        sta = System.Environment.UserName

        Dim fno As Integer = FreeFile()
        Dim fn As String = "rs35.txt"
        FileOpen(fno, FolderName0 & "\" & fn, OpenMode.Output)
        Write(fno, sta)
        Write(fno, pcno)
        FileClose(fno)

        ' The ten-digit stamp runs from year to minute, so two uploads within the same minute get
        ' the same remote name.
        Dim studt As String = dt.ToString("yyMMddHHmm")

        Dim pn As String = "Bken3-" & studt & ".txt"

        'アップするファイル名（アップ先も含む）
        pn = "ftp://ftp.updates.example/reap/filp/bken3/bken3-txt/" & pn
        '認証（要求）
        FTPClient1.Credentials = New System.Net.NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")
        'アップロード（ローカル→サーバー）
        FTPClient1.UploadFile(pn, FolderName0 & "\" & fn)
        FTPClient1.Dispose()
        File.Delete(FolderName0 & "\" & fn)

    End Sub
    Sub フォルダの有無kt()
            ' The dat folder is the only thing tested; if it exists, none of the other folders are
            ' checked or created.
            If System.IO.Directory.Exists("C:\mkt\dat\") Then Exit Sub
            System.IO.Directory.CreateDirectory("C:\mkt")
            System.IO.Directory.CreateDirectory("C:\mkt\fil")
            System.IO.Directory.CreateDirectory("C:\mkt\myfil")

            System.IO.Directory.CreateDirectory("C:\mkt\dat")
            System.IO.Directory.CreateDirectory("C:\mkt\dat\1000")
            System.IO.Directory.CreateDirectory("C:\mkt\dat\2000")
            System.IO.Directory.CreateDirectory("C:\mkt\dat\3000")
            System.IO.Directory.CreateDirectory("C:\mkt\dat\4000")
            System.IO.Directory.CreateDirectory("C:\mkt\dat\5000")
            System.IO.Directory.CreateDirectory("C:\mkt\dat\6000")
            System.IO.Directory.CreateDirectory("C:\mkt\dat\7000")


    End Sub

    ''' <summary>
    ''' Reads the local version from the first line, downloads the remote version file to dn.txt,
    ''' and calls ダウンkt when the remote value is larger.
    ''' </summary>
    Sub vfkt()
        On Error Resume Next


        Dim FTPClient2 As New System.Net.WebClient
        ' Lines are stored from index 1, because the counter is increased before each store, so up
        ' to ten lines fit.
        Dim ar(10) As String


        Dim path0 As String = "C:\mkt"


        Dim dt As DateTime = DateTime.Now


        Dim studt As String
        Dim vf As String

        studt = dt.ToString("yyMMdd")
        vf = FolderName0 & "\vfbken3.txx"


        Dim vfo As String
        Dim fno As Integer = FreeFile()

        Dim ib As Integer
        If File.Exists(vf) = True Then
            'ファイルがあるときの処理
            FileOpen(fno, vf, OpenMode.Input)
            While Not EOF(fno)
                Dim s As String
                s = LineInput(fno) 'データを１行読み込む
                ib = ib + 1
                Trace.WriteLine(s)
                ar(ib) = s
            End While
            FileClose(fno)
            ' Only the first line counts as the version; when the file is missing, "3.0" is used.
            vfo = ar(1)
        Else

            vfo = "3.0"


        End If

        Dim pn As String

        pn = "ftp://ftp.updates.example/reap/filp/bken3/bken3-vfil/vfbken3.txt"
        '認証（要求）
        FTPClient2.Credentials = New System.Net.NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")
        'ダウンロード（サーバー→ローカル）

        FTPClient2.DownloadFile(pn, FolderName0 & "\dn.txt")


        FTPClient2.Dispose()

        ' If dn.txt cannot be read, ar(1) stays empty, Val gives 0, and no update runs.
        ar(1) = ""

        vf = FolderName0 & "\dn.txt"

        Dim ii As Integer = 0
        fno = FreeFile()
        FileOpen(fno, vf, OpenMode.Input)
        While Not EOF(fno)
            Dim s As String
            s = LineInput(fno) 'データを１行読み込む
            ii = ii + 1
            Trace.WriteLine(s)
            ar(ii) = s
        End While
        FileClose(fno)

        ' Val reads the leading number, so "3.0" against "3.1" compares 3 with 3.1 and triggers
        ' the update, while equal versions do not.
        If Val(vfo) < Val(ar(1)) Then
            Call ダウンkt()
        End If

    End Sub
    Sub ダウンkt()
        On Error Resume Next
        Dim path0 As String = File0
        Dim FTPClient1 As New System.Net.WebClient
        Dim pn As String = "ftp://ftp.updates.example/reap/filp/bken3/bken3-lzh/bken3.lzh"

        '認証（要求）
        FTPClient1.Credentials = New System.Net.NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")

        FTPClient1.DownloadFile(pn, path0 & "\bken3.lzh")

        FTPClient1.Dispose()
        ' Errors are checked before anything is deleted, so a failed download leaves the existing
        ' bken4.exe in place.
        If Err.Number <> 0 Then Exit Sub
        Dim stdat As New String(" "c, 256)
        System.IO.File.Delete(File0 & "\bken4.exe")

        ' The "e" command extracts bken3.lzh into C:\mkt\, which is where bken4.exe is expected.
        Dim extcmd As String = "e " & path0 & "\bken3.lzh " & path0 & "\"
        Unlha(Me.Handle, extcmd, stdat, 256)
        File.Delete(path0 & "\bken3.lzh")
    End Sub
    ''' <summary>
    ''' Downloads mp1.wav and mp2.wav into FolderName0 using the one WebClient.
    ''' </summary>
    Sub wavダウン()
        On Error Resume Next
        Dim FTPClient1 As New System.Net.WebClient


        Dim dt As DateTime = DateTime.Now
        Dim ar(10) As String

        Dim studt As String
        studt = dt.ToString("yyMMdd")

        Dim pn As String
        pn = "ftp://ftp.updates.example/reap/filp/bken3/bken3-lzh/mp1.wav"
        '認証（要求）
        FTPClient1.Credentials = New System.Net.NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")

        FTPClient1.DownloadFile(pn, FolderName0 & "\mp1.wav")

        FTPClient1.Dispose()


        pn = "ftp://ftp.updates.example/reap/filp/bken3/bken3-lzh/mp2.wav"
        '認証（要求）
        FTPClient1.Credentials = New System.Net.NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")

        FTPClient1.DownloadFile(pn, FolderName0 & "\mp2.wav")

        FTPClient1.Dispose()
    End Sub
    
End Class
