' Stand-in for the report server's ReportViewer.aspx page (code of ReportViewer.aspx): it renders no report,
' it answers the report URL with a page naming the report and the parameters it received.
Imports System.Text
Imports System.Web

Namespace Global.ReportServer

    Public Class ReportViewer
        Inherits System.Web.UI.Page

        ''' <summary>
        ''' The query item with no "=" is the report path; every other item is a parameter.
        ''' </summary>
        Protected Overrides Sub Render(ByVal writer As System.Web.UI.HtmlTextWriter)
            Dim sReport As String = ""
            Dim sRows As New StringBuilder
            For Each sPart As String In Request.ServerVariables("QUERY_STRING").Split("&"c)
                If sPart = "" Then Continue For
                Dim i As Integer = sPart.IndexOf("="c)
                If i < 0 Then
                    sReport = Decode(sPart)
                Else
                    sRows.Append("<tr><td>" & Server.HtmlEncode(Decode(sPart.Substring(0, i))) & "</td><td>" & _
                                 Server.HtmlEncode(Decode(sPart.Substring(i + 1))) & "</td></tr>" & vbCrLf)
                End If
            Next
            Response.ContentType = "text/html"
            Response.ContentEncoding = Encoding.UTF8
            writer.Write("<html><head><meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8"" /><title>Отчет</title></head><body>" & vbCrLf & _
                         "<h3>Отчет: <span id=""report"">" & Server.HtmlEncode(sReport) & "</span></h3>" & vbCrLf & _
                         "<table id=""params"" border=""1"" cellpadding=""3""><tr><th>Параметр</th><th>Значение</th></tr>" & vbCrLf & _
                         sRows.ToString() & "</table></body></html>")
        End Sub

        ''' <summary>
        ''' UTF-8 %xx escapes and "+" as the URL encodes them; also the %uXXXX form that report 03.2's path uses.
        ''' </summary>
        Private Shared Function Decode(ByVal s As String) As String
            Return HttpUtility.UrlDecode(s, Encoding.UTF8)
        End Function
    End Class

End Namespace
