Imports System
Imports System.IO.Compression
Imports System.Net.Mail

Imports Microsoft.Win32
Imports System.Windows.Forms

''' <summary>
''' Holds state shared by the forms: fixed folder paths, the registry subkey path, the FTP password,
''' and the password, last-use date, use counter and pass flag that Form3 reads and writes.
''' </summary>
Module Module1
    Public File0 As String = "c:\mkt\"
    Public File1 As String = "\mkt\fil\"
    Public File2 As String = "\mkt\myfil\"
    Public File3 As String = "\mkt\dat\"
    Public Filxs As String
    Public Filurl As String = "btken3\bk\sub"
    Public FolderName0 As String = "C:\mkt\fil"
    Public jnix As String
    Public paswftp As String = "YOUR_FTP_PASSWORD"
    Public Filpas As String
    Public Filhis As String
    Public no(24) As String
    Public gsmsv As String
    Public jn111, jn122, jn133, jn144 As Integer
    ''' <summary>
    ''' Set to 1 when the trial, version or registration check succeeds, and to 0 otherwise.
    ''' </summary>
    Public pass As Integer
    Public Filc As Integer
    Public syoub As String
    Public Gfbs As String
    Public Gfrs As String

End Module
