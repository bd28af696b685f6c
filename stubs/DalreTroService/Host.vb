' Stand-in for the web server that hosts DalreTro.asmx: a small host program that serves this folder
' (the web service and the ReportServer pages) through ASP.NET on http://localhost:<port>/.
' HttpListener takes the requests; System.Web.Hosting.ApplicationHost runs them in the site's own
' application domain through the worker request below.
Imports System.Net
Imports System.Web
Imports System.Web.Hosting

Module Program

    Sub Main(ByVal args() As String)
        Dim port As String = If(args.Length > 0, args(0), "8085")
        Dim siteDir As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ".."))
        Dim host As SiteHost = CType(ApplicationHost.CreateApplicationHost(GetType(SiteHost), "/", siteDir), SiteHost)
        Console.WriteLine("Serving " & siteDir & " on http://localhost:" & port & "/")
        host.Run(port)
    End Sub

End Module

Public Class SiteHost
    Inherits MarshalByRefObject

    ''' <summary>
    ''' Returning Nothing gives this object an unlimited lease, unlike MarshalByRefObject's default
    ''' lease, which expires; Main holds a proxy to it across application domains, and Run never
    ''' returns.
    ''' </summary>
    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function

    Public Sub Run(ByVal port As String)
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://localhost:" & port & "/")
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Threading.ThreadPool.QueueUserWorkItem(AddressOf Process, context)
        Loop
    End Sub

    Private Sub Process(ByVal state As Object)
        Dim context As HttpListenerContext = CType(state, HttpListenerContext)
        Try
            HttpRuntime.ProcessRequest(New ListenerWorkerRequest(context))
        Catch ex As Exception
            Console.WriteLine(ex.ToString)
            Try
                context.Response.StatusCode = 500
                context.Response.Close()
            Catch
            End Try
        End Try
    End Sub

End Class

''' <summary>
''' Hands one HttpListener request to ASP.NET and its answer back to the listener.
''' </summary>
Friend Class ListenerWorkerRequest
    Inherits SimpleWorkerRequest

    Private ReadOnly _context As HttpListenerContext

    Public Sub New(ByVal context As HttpListenerContext)
        MyBase.New(context.Request.Url.AbsolutePath.TrimStart("/"c), context.Request.Url.Query.TrimStart("?"c), Nothing)
        _context = context
    End Sub

    ' Pages in subfolders (ReportServer/Pages): the base class would take all after the first "/" as path info.
    Public Overrides Function GetFilePath() As String
        Return _context.Request.Url.AbsolutePath
    End Function

    ''' <summary>
    ''' Empty, unlike SimpleWorkerRequest, so a request for /DalreTro.asmx/HelloWorld keeps that
    ''' whole path as its file path.
    ''' </summary>
    Public Overrides Function GetPathInfo() As String
        Return ""
    End Function

    Public Overrides Function GetFilePathTranslated() As String
        Return IO.Path.Combine(GetAppPathTranslated(), Uri.UnescapeDataString(_context.Request.Url.AbsolutePath.TrimStart("/"c)))
    End Function

    Public Overrides Function GetHttpVerbName() As String
        Return _context.Request.HttpMethod
    End Function

    Public Overrides Function GetHttpVersion() As String
        Return "HTTP/" & _context.Request.ProtocolVersion.ToString
    End Function

    Public Overrides Function GetRawUrl() As String
        Return _context.Request.RawUrl
    End Function

    Public Overrides Function GetRemoteAddress() As String
        Return _context.Request.RemoteEndPoint.Address.ToString
    End Function

    Public Overrides Function GetRemotePort() As Integer
        Return _context.Request.RemoteEndPoint.Port
    End Function

    Public Overrides Function GetLocalAddress() As String
        Return _context.Request.LocalEndPoint.Address.ToString
    End Function

    Public Overrides Function GetLocalPort() As Integer
        Return _context.Request.LocalEndPoint.Port
    End Function

    Public Overrides Function GetServerName() As String
        Return _context.Request.Url.Host
    End Function

    Public Overrides Function GetKnownRequestHeader(ByVal index As Integer) As String
        Return _context.Request.Headers(GetKnownRequestHeaderName(index))
    End Function

    Public Overrides Function GetUnknownRequestHeader(ByVal name As String) As String
        Return _context.Request.Headers(name)
    End Function

    Public Overrides Function GetUnknownRequestHeaders() As String()()
        Dim headers As New List(Of String())
        For Each name As String In _context.Request.Headers.AllKeys
            If GetKnownRequestHeaderIndex(name) < 0 Then headers.Add(New String() {name, _context.Request.Headers(name)})
        Next
        Return headers.ToArray
    End Function

    Public Overrides Function GetPreloadedEntityBody() As Byte()
        Return Nothing
    End Function

    Public Overrides Function IsEntireEntityBodyIsPreloaded() As Boolean
        Return False
    End Function

    Public Overrides Function ReadEntityBody(ByVal buffer() As Byte, ByVal size As Integer) As Integer
        Return _context.Request.InputStream.Read(buffer, 0, size)
    End Function

    Public Overrides Function ReadEntityBody(ByVal buffer() As Byte, ByVal offset As Integer, ByVal size As Integer) As Integer
        Return _context.Request.InputStream.Read(buffer, offset, size)
    End Function

    Public Overrides Sub SendStatus(ByVal statusCode As Integer, ByVal statusDescription As String)
        _context.Response.StatusCode = statusCode
        _context.Response.StatusDescription = statusDescription
    End Sub

    Public Overrides Sub SendKnownResponseHeader(ByVal index As Integer, ByVal value As String)
        SendUnknownResponseHeader(GetKnownResponseHeaderName(index), value)
    End Sub

    Public Overrides Sub SendUnknownResponseHeader(ByVal name As String, ByVal value As String)
        Select Case name.ToLowerInvariant
            Case "content-type"
                _context.Response.ContentType = value
            Case "content-length"
                _context.Response.ContentLength64 = CLng(value)
            Case "transfer-encoding", "connection", "keep-alive", "server", "date"
            Case Else
                _context.Response.AppendHeader(name, value)
        End Select
    End Sub

    Public Overrides Sub SendResponseFromMemory(ByVal data() As Byte, ByVal length As Integer)
        _context.Response.OutputStream.Write(data, 0, length)
    End Sub

    ''' <summary>
    ''' SimpleWorkerRequest sends nothing here; this copies the byte range into the response. A
    ''' negative length means the rest of the file: offset 100 of a 1000-byte file sends 900 bytes.
    ''' </summary>
    Public Overrides Sub SendResponseFromFile(ByVal filename As String, ByVal offset As Long, ByVal length As Long)
        Using file As New IO.FileStream(filename, IO.FileMode.Open, IO.FileAccess.Read)
            If length < 0 Then length = file.Length - offset
            Dim data(CInt(length) - 1) As Byte
            file.Seek(offset, IO.SeekOrigin.Begin)
            file.Read(data, 0, data.Length)
            SendResponseFromMemory(data, data.Length)
        End Using
    End Sub

    ''' <summary>
    ''' Throws, where SimpleWorkerRequest does nothing.
    ''' </summary>
    Public Overrides Sub SendResponseFromFile(ByVal handle As IntPtr, ByVal offset As Long, ByVal length As Long)
        Throw New NotSupportedException
    End Sub

    Public Overrides Sub FlushResponse(ByVal finalFlush As Boolean)
        _context.Response.OutputStream.Flush()
    End Sub

    Public Overrides Sub EndOfRequest()
        _context.Response.Close()
    End Sub

End Class
