''' <summary>
''' Import of the newspaper "Вакансии и обучение Астаны" from its Excel book (*.xlsx): the same sheet,
''' preview and sending as frmOKdata, which was made from it; its rubrics are recoded through CL_VAO_VAK.
''' </summary>
Public Class frmVaoData
    Inherits frmOKdata

    Private ReadOnly dtCL_VAO_VAK As New DS_CL.CL_VAO_VAKDataTable

    Public Sub New()
        MyBase.New()
        Text = "Импорт данных из электронной формы СМИ Вакансии и обучение Астаны"
        S_DIR_EXCEL_DATA = S_DIR_EXCEL_VAO_DATA
        sSMI = "Вакансии и обучение Астаны"
        sAvatar = "vao.jpg"
    End Sub

    Private Sub frmVaoData_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim taCL_VAO_VAK As New DS_CLTableAdapters.CL_VAO_VAKTableAdapter
        taCL_VAO_VAK.Fill(dtCL_VAO_VAK)
    End Sub

    Protected Overrides Function ReCodeOK(ByVal sCod As String, ByVal dtCL_OK_VAK As DS_CL.CL_OK_VAKDataTable, ByVal sCODUOZ As String) As String
        Dim sRetVal As String = Nothing
        Try
            sRetVal = dtCL_VAO_VAK.FindByVAO_VAKCODUOZ(sCod, sCODUOZ).GOJOB
        Catch ex As Exception
            MsgBox("Не могу перекодировать код рубрики " & sCod & " из газеты Вакансии и обучение Астаны: Регион." & sCODUOZ)
        End Try
        Return sRetVal
    End Function

End Class
