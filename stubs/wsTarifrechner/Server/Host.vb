' Stand-in für den Tarifserver und den Wegbeschreibungsdienst: ein HttpListener auf dem Port der
' Einstellung Port (App.config), der jede Anfrage an das in-process gehostete ASP.NET (Ordner
' stubs/wsTarifrechner: Tarifrechner.asmx, Data/, ...) weiterreicht und Wegbeschreibungen
' (/maps/api/directions/xml) aus Entfernungen.txt beantwortet. Der Listener nimmt jeden Hostnamen an,
' so erreicht ihn das Programm mit http_proxy=http://localhost:PORT/ ohne Codeänderung.
Imports System.Net
Imports System.Web
Imports System.Web.Hosting

Public Module Programm
    Public Sub Main()
        Dim port = CInt(System.Configuration.ConfigurationManager.AppSettings("Port"))
        Dim wurzel = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ".."))
        Dim host = CType(ApplicationHost.CreateApplicationHost(GetType(Host), "/", wurzel), Host)
        Console.WriteLine("Tarifserver-Stand-in auf http://localhost:{0}/ ({1})", port, wurzel)
        host.Run(port)
    End Sub
End Module

Public Class Host
    Inherits MarshalByRefObject

    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function

    Public Sub Run(port As Integer)
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://+:" & port & "/")
        listener.Start()
        Do
            Dim ctx = listener.GetContext()
            Try
                If ctx.Request.Url.AbsolutePath.StartsWith("/maps/api/directions/") Then
                    wegbeschreibung(ctx)
                Else
                    HttpRuntime.ProcessRequest(New ListenerWorkerRequest(ctx))
                End If
            Catch ex As Exception
                Console.WriteLine(ex)
                ctx.Response.StatusCode = 500
                ctx.Response.Close()
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' DirectionsResponse mit route/leg/distance/value in Metern für "DE nnnnn", ohne route für
    ''' eine unbekannte Postleitzahl.
    ''' </summary>
    Private Sub wegbeschreibung(ctx As HttpListenerContext)
        Dim ziel = (If(ctx.Request.QueryString("destination"), "")).Trim()
        ' Only the last space-separated word of destination is looked up and origin is never read,
        ' so the distance depends on the postal code alone. The Directions API instead routes from
        ' origin to destination.
        Dim plz = ziel.Split(" "c).Last()
        Dim meter As String = Nothing
        For Each zeile In File.ReadAllLines(Path.Combine(HttpRuntime.AppDomainAppPath, "Entfernungen.txt"))
            Dim teile = zeile.Split(" "c)
            If Not zeile.StartsWith("#") AndAlso teile.Length = 2 AndAlso teile(0) = plz Then meter = teile(1)
        Next
        ' Besides the status, the reply holds only the distance value; the Directions API also
        ' returns duration, addresses and steps for each leg.
        Dim xml = If(meter Is Nothing,
                     "<DirectionsResponse><status>ZERO_RESULTS</status></DirectionsResponse>",
                     "<DirectionsResponse><status>OK</status><route><leg><distance><value>" & meter & "</value></distance></leg></route></DirectionsResponse>")
        Dim daten = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""UTF-8""?>" & xml)
        ctx.Response.ContentType = "application/xml; charset=UTF-8"
        ctx.Response.ContentLength64 = daten.Length
        ctx.Response.OutputStream.Write(daten, 0, daten.Length)
        ctx.Response.Close()
    End Sub
End Class

''' <summary>
''' Reicht eine Anfrage des HttpListener an ASP.NET weiter und sammelt die Antwort.
''' </summary>
Public Class ListenerWorkerRequest
    Inherits SimpleWorkerRequest

    Private ReadOnly ctx As HttpListenerContext
    Private ReadOnly body As Byte()
    Private ReadOnly antwort As New MemoryStream

    Public Sub New(ctx As HttpListenerContext)
        MyBase.New(ctx.Request.Url.AbsolutePath.TrimStart("/"c), ctx.Request.Url.Query.TrimStart("?"c), Nothing)
        Me.ctx = ctx
        Using ms As New MemoryStream
            ctx.Request.InputStream.CopyTo(ms)
            body = ms.ToArray()
        End Using
    End Sub

    Public Overrides Function GetUriPath() As String
        Return ctx.Request.Url.AbsolutePath
    End Function

    Public Overrides Function GetFilePath() As String
        Return GetUriPath()
    End Function

    Public Overrides Function GetPathInfo() As String
        Return ""
    End Function

    Public Overrides Function GetFilePathTranslated() As String
        Return Path.Combine(GetAppPathTranslated(), Uri.UnescapeDataString(GetUriPath().TrimStart("/"c)))
    End Function

    Public Overrides Function GetHttpVerbName() As String
        Return ctx.Request.HttpMethod
    End Function

    Public Overrides Function GetKnownRequestHeader(index As Integer) As String
        Return ctx.Request.Headers(GetKnownRequestHeaderName(index))
    End Function

    Public Overrides Function GetUnknownRequestHeader(name As String) As String
        Return ctx.Request.Headers(name)
    End Function

    Public Overrides Function GetUnknownRequestHeaders() As String()()
        Return (From name In ctx.Request.Headers.AllKeys
                Where GetKnownRequestHeaderIndex(name) < 0
                Select New String() {name, ctx.Request.Headers(name)}).ToArray()
    End Function

    Public Overrides Function GetPreloadedEntityBody() As Byte()
        Return body
    End Function

    Public Overrides Function IsEntireEntityBodyIsPreloaded() As Boolean
        Return True
    End Function

    Public Overrides Sub SendStatus(statusCode As Integer, statusDescription As String)
        ctx.Response.StatusCode = statusCode
    End Sub

    Public Overrides Sub SendKnownResponseHeader(index As Integer, value As String)
        sendeKopf(GetKnownResponseHeaderName(index), value)
    End Sub

    Public Overrides Sub SendUnknownResponseHeader(name As String, value As String)
        sendeKopf(name, value)
    End Sub

    Private Sub sendeKopf(name As String, value As String)
        Select Case name.ToLowerInvariant()
            Case "content-type"
                ctx.Response.ContentType = value
            Case "content-length", "transfer-encoding", "connection", "keep-alive", "server", "date"
            Case Else
                ctx.Response.Headers(name) = value
        End Select
    End Sub

    Public Overrides Sub SendResponseFromMemory(data As Byte(), length As Integer)
        antwort.Write(data, 0, length)
    End Sub

    Public Overrides Sub SendResponseFromFile(filename As String, offset As Long, length As Long)
        Dim daten = File.ReadAllBytes(filename)
        antwort.Write(daten, CInt(offset), CInt(If(length < 0, daten.Length - offset, length)))
    End Sub

    Public Overrides Sub SendResponseFromFile(handle As IntPtr, offset As Long, length As Long)
        Throw New NotSupportedException()
    End Sub

    Public Overrides Sub FlushResponse(finalFlush As Boolean)
    End Sub

    Public Overrides Sub EndOfRequest()
        ctx.Response.ContentLength64 = antwort.Length
        antwort.WriteTo(ctx.Response.OutputStream)
        ctx.Response.Close()
    End Sub
End Class
