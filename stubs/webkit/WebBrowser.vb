' Stand-in for a browser engine (a renderer, not rebuilt here). Navigating fetches the page
' through the program's proxy setting (an https address is asked for over plain HTTP), the
' document's body gives the page's body as OuterHTML, and the load events are raised so that
' Mono's WebBrowser reaches Complete and fires DocumentCompleted. Every other member does
' nothing. Mono makes the engine by name and uses it through its interfaces, so the engine,
' its navigation, document and elements are all answered by one proxy, Part.
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports Mono.WebBrowser

Namespace Mono.WebKit

    <Engine>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Friend Class EngineAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
            Return CType(New Part(serverType, New Engine).GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    ''' <summary>What a navigation leaves: the page's body, and the engine's event handlers.</summary>
    Friend Class Engine
        Friend Body As String = "<body></body>"
        Friend Handlers As New Dictionary(Of String, [Delegate])

        Sub Raise(name As String, e As EventArgs)
            If Handlers.ContainsKey(name) Then Handlers(name).DynamicInvoke(Me, e)
        End Sub

        Sub Go(url As String)
            Raise("LoadStarted", New LoadStartedEventArgs(url, ""))
            Dim html As String = ""
            Try
                Using wc As New Net.WebClient
                    html = Text.Encoding.UTF8.GetString(wc.DownloadData(Text.RegularExpressions.Regex.Replace(url, "^https:", "http:")))
                End Using
            Catch ex As Net.WebException
            End Try
            Dim a As Integer = html.IndexOf("<body"), b As Integer = html.LastIndexOf("</body>")
            Body = If(a >= 0 And b > a, html.Substring(a, b - a + 7), "<body>" & html & "</body>")
            Raise("LoadCommited", New LoadCommitedEventArgs(url))
            Raise("LoadFinished", New LoadFinishedEventArgs(url))
        End Sub
    End Class

    ''' <summary>Answers the engine's interfaces: Load and Initialized say yes, add_X/remove_X keep
    ''' the handlers, Navigation, Document, Body and DocumentElement give further parts, Go
    ''' navigates, OuterHTML is the page's body; every other member answers its type's empty
    ''' value.</summary>
    Friend Class Part
        Inherits RealProxy
        Implements Runtime.Remoting.IRemotingTypeInfo

        Private ReadOnly eng As Engine

        Sub New(t As Type, eng As Engine)
            MyBase.New(t)
            Me.eng = eng
        End Sub

        Public Property TypeName As String Implements Runtime.Remoting.IRemotingTypeInfo.TypeName

        Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements Runtime.Remoting.IRemotingTypeInfo.CanCastTo
            Return True
        End Function

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim m As IMethodCallMessage = CType(msg, IMethodCallMessage)
            Dim mi As Reflection.MethodInfo = CType(m.MethodBase, Reflection.MethodInfo)
            Dim rt As Type = mi.ReturnType
            Dim ret As Object = If(rt.IsValueType AndAlso rt IsNot GetType(Void), Activator.CreateInstance(rt), Nothing)
            Dim n As String = m.MethodName
            If n.StartsWith("add_") Then
                Dim k As String = n.Substring(4)
                eng.Handlers(k) = [Delegate].Combine(If(eng.Handlers.ContainsKey(k), eng.Handlers(k), Nothing), CType(m.Args(0), [Delegate]))
            ElseIf n.StartsWith("remove_") AndAlso eng.Handlers.ContainsKey(n.Substring(7)) Then
                eng.Handlers(n.Substring(7)) = [Delegate].Remove(eng.Handlers(n.Substring(7)), CType(m.Args(0), [Delegate]))
            ElseIf n = "Load" Or n = "get_Initialized" Then
                ret = True
            ElseIf n = "Go" AndAlso m.ArgCount > 0 AndAlso TypeOf m.Args(0) Is String Then
                eng.Go(CStr(m.Args(0)))
            ElseIf n = "get_OuterHTML" Or n = "get_InnerHTML" Then
                ret = eng.Body
            ElseIf n = "get_Navigation" Or n = "get_Document" Or n = "get_Body" Or n = "get_DocumentElement" Then
                ret = New Part(rt, eng).GetTransparentProxy()
            End If
            Return New ReturnMessage(ret, Nothing, 0, m.LogicalCallContext, m)
        End Function
    End Class
End Namespace
