' Runs the main program in this process as the launcher starts it: from its install place, a
' folder of the tests' own where its flat C:\mkt\... names live, as C:\mkt\bken4.exe.
Imports System.Reflection
Imports WindowsApplication1

<Assembly: Apartment(Threading.ApartmentState.STA)>

<SetUpFixture>
Public Class Install
    <OneTimeSetUp>
    Public Sub Lay()
        Program.Lay()
    End Sub
End Class

Public Class Program
    Public Shared Dir As String
    Public Shared Built As String

    Public Shared Sub Lay()
        Built = Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "../../../../002_WindowsApplication1/src/bin/Release/net48"))
        Dir = Path.Combine(TestContext.CurrentContext.TestDirectory, "install")
        If Directory.Exists(Dir) Then Directory.Delete(Dir, True)
        Directory.CreateDirectory(Dir)
        File.Copy(Path.Combine(Built, "bken4.exe"), Path.Combine(Dir, "C:\mkt\bken4.exe"))
        For Each f As String In Directory.GetFiles(TestContext.CurrentContext.TestDirectory)
            If f.EndsWith(".so") Then File.Copy(f, Path.Combine(Dir, Path.GetFileName(f)))
        Next
        AddHandler AppDomain.CurrentDomain.AssemblyResolve,
            Function(s, e) If(e.Name.StartsWith("bken4,"), Assembly.LoadFrom(Path.Combine(Dir, "C:\mkt\bken4.exe")), Nothing)
        Directory.SetCurrentDirectory(Dir)
    End Sub

    ''' <summary>Empties the install place but for the program, so that the next start is a
    ''' first one; and forgets the trial count.</summary>
    Public Shared Sub Fresh()
        For Each f As String In Directory.GetFileSystemEntries(Dir)
            Dim n As String = Path.GetFileName(f)
            If n = "C:\mkt\bken4.exe" Or n.EndsWith(".so") Then Continue For
            If Directory.Exists(f) Then Directory.Delete(f, True) Else File.Delete(f)
        Next
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("btken3", False)
    End Sub

    ''' <summary>Makes and shows Form1 as the program does (its default instance), which runs
    ''' Form1_Load.</summary>
    Public Shared Function Start() As Object
        Directory.SetCurrentDirectory(Dir)
        Module1.pass = 0 : Module1.Filc = 0 : Module1.Filhis = Nothing : Module1.Filpas = Nothing
        WindowsApplication1.My.MyProject.Forms.Form1 = Nothing
        WindowsApplication1.My.MyProject.Forms.Form2 = Nothing
        Dim f As Form1 = WindowsApplication1.My.MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Started once with today's data recorded: later starts skip the recording.</summary>
    Public Shared Function Warm() As Object
        Dim f As Form1 = Start()
        Module1.pass = 1
        Return f
    End Function

    ''' <summary>The lines of one of the program's files.</summary>
    Public Shared Function Lines(name As String) As String()
        Return File.ReadAllLines(Path.Combine(Dir, name))
    End Function

    ''' <summary>Writes a results file k&lt;day&gt;.txt of one venue and 12 races in the columns
    ''' 成績書く reads; order(r) gives race r's boats in finishing order, codes(b) boat b's racer,
    ''' who starts from course b with start timing 10 + b.</summary>
    Public Shared Sub WriteK(day As String, vv As String, codes As String(), order As Func(Of Integer, Integer()))
        Dim o As New List(Of String) From {vv & "KBGN", "", ""}
        For r As Integer = 1 To 12
            Dim ord As Integer() = order(r)
            o.Add(Col("", 2, r.ToString().PadLeft(2) & "R       一般"))
            o.Add("")
            o.Add("")
            For pos As Integer = 1 To 6
                Dim b As Integer = ord(pos - 1), l As String = ""
                l = Col(l, 2, pos.ToString("00")) : l = Col(l, 6, CStr(b)) : l = Col(l, 8, codes(b))
                l = Col(l, 31, "6.7" & b) : l = Col(l, 38, CStr(b)) : l = Col(l, 43, "0." & (10 + b))
                o.Add(Col(l, 52, "1.5" & pos & ".0"))
            Next
            o.AddRange({"", "", ""})
            o.Add(Col(Col(Col("", 14, ord(0) & "-" & ord(1)), 20, "1230".PadLeft(8)), 33, "3".PadLeft(5)))
            o.AddRange({"", "", "", ""})
            o.Add(Col(Col(Col("", 14, ord(0) & "-" & ord(1) & "-" & ord(2)), 20, "12340".PadLeft(8)), 33, "15".PadLeft(5)))
            o.AddRange({"", ""})
        Next
        o.Add(vv & "KEND")
        File.WriteAllLines(Path.Combine(Dir, "c:\mkt\fil\k" & day & ".txt"), o)
    End Sub

    Private Shared Function Col(l As String, c As Integer, s As String) As String
        Return l.PadRight(c).Substring(0, c) & s & If(l.Length > c + s.Length, l.Substring(c + s.Length), "")
    End Function

    Public Shared Function Text(name As String) As String
        Return File.ReadAllText(Path.Combine(Dir, name))
    End Function

    Public Shared Function Field(o As Object, name As String) As Object
        Return o.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o)
    End Function

    Public Shared Sub SetField(o As Object, name As String, v As Object)
        o.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(o, v)
    End Sub

    Public Shared Sub Run(o As Object, name As String, ParamArray args() As Object)
        o.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(o, args)
    End Sub

    ''' <summary>Clicks a control as the user does, through its Click event.</summary>
    Public Shared Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub
End Class
