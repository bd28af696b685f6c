<%-- Stand-in for the report server behind Service_Report_Server (its ReportViewer.aspx page). It renders no
     report: it answers the report URL with a page naming the report and the parameters it received.
     Its code is the Visual Basic class ReportServer.ReportViewer (ReportViewer.aspx.vb), built into the
     service host: Mono has no Visual Basic compiler for pages here, so this page itself holds no code. --%>
<%@ Page Language="C#" Inherits="ReportServer.ReportViewer" %>
