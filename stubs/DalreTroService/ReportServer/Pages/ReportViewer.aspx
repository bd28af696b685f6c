<%-- Stand-in for the report server behind Service_Report_Server (its ReportViewer.aspx page). It renders no
     report: it answers the report URL with a page naming the report and the parameters it received. --%>
<%@ Page Language="VB" ContentEncoding="utf-8" %>
<script runat="server">
    Protected sReport As String = ""
    Protected lstParams As New List(Of String())

    Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs)
        Dim sQuery As String = Request.Url.Query.TrimStart("?"c)
        For Each sPart As String In sQuery.Split("&"c)
            If sPart = "" Then Continue For
            Dim i As Integer = sPart.IndexOf("="c)
            If i < 0 Then
                sReport = HttpUtility.UrlDecode(sPart, Encoding.UTF8)
            Else
                lstParams.Add(New String() {HttpUtility.UrlDecode(sPart.Substring(0, i), Encoding.UTF8), HttpUtility.UrlDecode(sPart.Substring(i + 1), Encoding.UTF8)})
            End If
        Next
    End Sub
</script>
<html>
<head><meta http-equiv="Content-Type" content="text/html; charset=utf-8" /><title>Отчет</title></head>
<body>
<h3>Отчет: <span id="report"><%= Server.HtmlEncode(sReport) %></span></h3>
<table id="params" border="1" cellpadding="3">
<tr><th>Параметр</th><th>Значение</th></tr>
<% For Each p As String() In lstParams %>
<tr><td><%= Server.HtmlEncode(p(0)) %></td><td><%= Server.HtmlEncode(p(1)) %></td></tr>
<% Next %>
</table>
</body>
</html>
