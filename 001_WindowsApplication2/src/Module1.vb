''' <summary>
''' Holds a public FTP password string that the whole program can access.
''' </summary>
Module Module1
    Public paswftp As String = "YOUR_FTP_PASSWORD"

End Module
