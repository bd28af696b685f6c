' Main MDI window: it wires the menu items to child forms and to a few database maintenance
' actions. On load it takes the database path and Jet password from stored settings, writes them
' into the application's connection string setting, then shows the login dialog and calls
' WriteCL_UOZtoHeader. Most list windows are opened through GetOpenForm, which gives each window a
' group code and temporary table names built from its window handle. The settings and path items
' run only when the main form is the sole open form. Reindexing drops tables whose names start
' with tmp and then calls DoReindex on the same open connection.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Data.Common
Imports PelreTec.Utils


Public Class frmMain
    Private Sub ВыходToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВыходToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ПараметрыУОСЗToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПараметрыУОСЗToolStripMenuItem.Click
        ' Walks Application.OpenForms from the last index down to the first, using i - 1 as the
        ' index. The first form that is not this window stops the handler, so the settings dialog
        ' opens only when the main form is the only form open.
        For i As Integer = (Application.OpenForms.Count) To 1 Step -1
            Dim frm As Form = Application.OpenForms.Item(i - 1)
            If frm IsNot Me Then
                MsgBox("Необходимо закрыть все формы.")
                Exit Sub
            End If
        Next

        ' Parses the shared connection string into key/value pairs so the Data Source value can be
        ' read without splitting the string by hand.
        Dim csBuilder As New DbConnectionStringBuilder
        csBuilder.ConnectionString = obj_Shared.ConnectionString

        Dim DataSource As String = NzStr(csBuilder("Data Source"))
        ' The settings dialog is not shown while Data Source names a file that does not exist. The
        ' message sends the user to the database path menu item instead.
        If Not FileExists(DataSource) Then
            MsgBox("База данных " & DataSource & " не найдена. Выполните настройки в меню 'Настройка пути к базе данных'")
            Exit Sub
        End If

        Dim settings As New frmUO_Settings_local
        settings.ShowDialog()
    End Sub

    Private Sub НастройкаПутиКБазеДанныхToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles НастройкаПутиКБазеДанныхToolStripMenuItem.Click
        ' Uses the same guard as the settings item: any other open form, MDI child or not, cancels
        ' the change of database path.
        For i As Integer = (Application.OpenForms.Count) To 1 Step -1
            Dim frm As Form = Application.OpenForms.Item(i - 1)
            If frm IsNot Me Then
                MsgBox("Необходимо закрыть все формы.")
                Exit Sub
            End If
        Next
        ' Opens the same login dialog that frmMain_Load shows at startup.
        Dim frmL As New frmLogin
        frmL.ShowDialog()
    End Sub

    Private Sub ПереиндексацияToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПереиндексацияToolStripMenuItem.Click
        Dim bRes As Boolean

        ' Any answer other than Yes leaves before a connection is created.
        If MsgBox("Выполнить переиндексацию таблиц ?", MsgBoxStyle.YesNo, "Переиндексация") <> MsgBoxResult.Yes Then Exit Sub
        Dim connectionCB As OleDbConnection = Nothing
        connectionCB = New OleDbConnection
        connectionCB.ConnectionString = obj_Shared.ConnectionString
        ' The connection is opened before the Try block, so the Finally clause only ever closes a
        ' connection that opened successfully.
        connectionCB.Open()
        Try

        ' Four Nothing restrictions ask for every catalog, schema, table name and type. The
        ' RowFilter below does the narrowing.
        Dim schemaTable As DataTable = connectionCB.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, _
                                           New Object() {Nothing, Nothing, Nothing, Nothing})
        ' DataView LIKE uses * as its wildcard. By default it compares without regard to case, so
        ' it also matches the TMP-prefixed names built in GetOpenForm. TABLE_TYPE = 'TABLE' keeps
        ' views and system tables out of the drop loop.
        schemaTable.DefaultView.RowFilter = "(TABLE_NAME LIKE 'tmp*') AND (TABLE_TYPE = 'TABLE')"

        For Each rowView As DataRowView In schemaTable.DefaultView
            ' Each matching table is dropped by its bare name on the connection that is already
            ' open, one statement per table.
            OleDbHelper.ExecuteNonQuery(connectionCB, CommandType.Text, "DROP TABLE " + CStr(rowView("TABLE_NAME")))
        Next

        ' DoReindex receives the same open connection, so it must finish before Finally closes it.
        ' If anything above throws, bRes keeps its default False.
        bRes = DoReindex(connectionCB)
        Finally
            connectionCB.Close()
            connectionCB.Dispose()
        End Try
        ' The success message depends only on DoReindex returning True. A False result produces no
        ' message here.
        If bRes = True Then MsgBox("Переиндексация завершена успешно.")
    End Sub

  
    Private Sub ОПрограммеToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОПрограммеToolStripMenuItem.Click
        Dim sp As New frmSplashScreen
        sp.ShowDialog()
    End Sub

    ''' <summary>
    ''' The order of steps matters. The connection setting is rebuilt first, then login is shown,
    ''' then WriteCL_UOZtoHeader runs. Any exception skips the remaining steps and is only shown in
    ''' a message box, so the main window still opens.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim strCOUNTRYID As String
            ' The stored database path is shown as-is in the status bar and also becomes the Data
            ' Source below.
            strCOUNTRYID = get_RegSetting("PathToDataBase")
            ToolStripStatusLabelPath.Text = strCOUNTRYID
            ToolStripStatusRegistered.Text = Nothing
            Dim csBuilder As New DbConnectionStringBuilder
            ' Starts from the current connection string so that keys other than Data Source and
            ' the password are kept.
            csBuilder.ConnectionString = obj_Shared.ConnectionString
            csBuilder("Data Source") = strCOUNTRYID
            ' When no password is stored, the second argument makes the default an empty string.
            csBuilder("Jet OLEDB:Database Password") = get_RegSetting("Jet OLEDB:Database Password", "")
            ' Persists the rebuilt string in the application settings.
            My.Settings.Set_DalreTro_ConnectionString = csBuilder.ConnectionString
            Dim frmL As New frmLogin
            frmL.ShowDialog()
            WriteCL_UOZtoHeader()
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The four Window menu handlers hand arrangement of the MDI children to LayoutMdi.
    ''' </summary>
    Private Sub mnuWindowCascade_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuWindowCascade.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub
    Private Sub mnuWindowTileHorizontal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWindowTileHorizontal.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub
    Private Sub mnuWindowTileVertical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWindowTileVertical.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub
    Private Sub mnuWindowArrangeIcons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWindowArrangeIcons.Click
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub ОтчётСообщенийToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОтчётСообщенийToolStripMenuItem.Click
        Dim sSQL As String
        Dim datatable As DS_TORTEDEX.REPORTMEMODataTable
        Dim Form As frmReportMemo
        ' Loads every REPORTMEMO row without any filter and passes the table to the report form's
        ' constructor.
        sSQL = "SELECT * FROM REPORTMEMO "
        datatable = TestService.REPORTMEMOFillFree(sSQL)
        Form = New frmReportMemo(datatable)
        Form.MdiParent = Me
        Form.Show()
        ' The position is set after Show, so the child ends up at the top-left of the MDI area.
        Form.Location = New Point(0, 0)
    End Sub

    Private Sub ЗаявкиToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GetOpenForm("POU")

    End Sub
    ''' <summary>
    ''' Opens a search window for a group code. Reading frmN.Handle creates the window handle, and
    ''' that number makes the temporary names unique per window. For example, group "VAK" with
    ''' handle 1234 gives m_sTempTab "TMPVAK1234" and SEC_TMP "TMPTMP1234".
    ''' </summary>
    Private Sub GetOpenForm(ByVal strGroupName As String)
        Dim frmN As New frmSearch
        frmN.m_sGroupName = strGroupName
        frmN.m_sTempTab = "TMP" + strGroupName + CStr(frmN.Handle)
        frmN.SEC_TMP = "TMPTMP" + CStr(frmN.Handle)
        frmN.m_bAdd = False
        frmN.MdiParent = Me
        ' Fills the client area, less the status bar and menu heights and a 4-pixel margin. The
        ' bounds are set again after Show, so the size and position stay the same once the child
        ' is displayed as an MDI child.
        frmN.SetBounds(0, 0, Me.ClientRectangle.Width - 4, Me.ClientRectangle.Height - Me.sbStatusBar.Height - Me.MainMenu.Height - 4)
        frmN.Show()
        frmN.SetBounds(0, 0, Me.ClientRectangle.Width - 4, Me.ClientRectangle.Height - Me.sbStatusBar.Height - Me.MainMenu.Height - 4)
    End Sub

    Private Sub ОрганизацииToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОрганизацииToolStripMenuItem1.Click

    End Sub


    Private Sub ВакансииToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВакансииToolStripMenuItem1.Click
        GetOpenForm("VAK")
    End Sub

    Private Sub СправочникКБКToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СправочникКБКToolStripMenuItem.Click
        ' Passes MAY_SELECT_GROUP_IN_CLASS.No and hides the OK button, so the lookup form serves
        ' for browsing only. It is modeless and not an MDI child.
        Dim frm As New frmGetOked(Utils.MAY_SELECT_GROUP_IN_CLASS.No)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.cmdOK.Visible = False
        frm.Show()
    End Sub

    Private Sub СправочникиToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СправочникиToolStripMenuItem1.Click
        ' Unlike the other lists, this one is modal. Its width leaves a 44-pixel margin instead of
        ' 4.
        Dim CheckListF As New frmCL_TOTAL
        CheckListF.StartPosition = FormStartPosition.Manual
        CheckListF.SetBounds(0, 0, Me.ClientRectangle.Width - 44, Me.ClientRectangle.Height - Me.sbStatusBar.Height - Me.MainMenu.Height - 4)
        CheckListF.ShowDialog()
    End Sub

    Private Sub СоискателиToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СоискателиToolStripMenuItem.Click

    End Sub

    Private Sub РезюмеToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles РезюмеToolStripMenuItem.Click
        GetOpenForm("RES")
    End Sub

    Private Sub ТестToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ТестToolStripMenuItem.Click
        Dim frm As New Form1
        frm.Show()
    End Sub

    Private Sub СерверныеОтчетыToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СерверныеОтчетыToolStripMenuItem.Click
        Dim frm As New frmChoiceReport
        frm.MdiParent = Me
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.Show()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub СправочникСпециальностейToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СправочникСпециальностейToolStripMenuItem.Click
        ' SpecCod is set to "0" before the form is shown, which gives the lookup its starting
        ' code.
        Dim frmGet As New frmGetSpec(Utils.MAY_SELECT_GROUP_IN_CLASS.No)
        frmGet.SpecCod = "0"
        frmGet.MdiParent = Me
        frmGet.cmdOK.Visible = False
        frmGet.StartPosition = FormStartPosition.Manual
        frmGet.SetBounds(0, 0, Me.ClientRectangle.Width - 4, Me.ClientRectangle.Height - Me.sbStatusBar.Height - Me.MainMenu.Height - 4)
        frmGet.Show()
        frmGet.SetBounds(0, 0, Me.ClientRectangle.Width - 4, Me.ClientRectangle.Height - Me.sbStatusBar.Height - Me.MainMenu.Height - 4)
    End Sub

    Private Sub СправочникПрофессийToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СправочникПрофессийToolStripMenuItem.Click
        Dim frmGet As New frmGetProf(Utils.MAY_SELECT_GROUP_IN_CLASS.No)
        frmGet.MdiParent = Me
        frmGet.cmdOK.Visible = False
        frmGet.StartPosition = FormStartPosition.Manual
        frmGet.SetBounds(0, 0, Me.ClientRectangle.Width - 4, Me.ClientRectangle.Height - Me.sbStatusBar.Height - Me.MainMenu.Height - 4)
        frmGet.Show()
        frmGet.SetBounds(0, 0, Me.ClientRectangle.Width - 4, Me.ClientRectangle.Height - Me.sbStatusBar.Height - Me.MainMenu.Height - 4)

    End Sub

    Private Sub ТестоваяФормаToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ТестоваяФормаToolStripMenuItem.Click
        Dim frm As New Form1
        Dim sBefDate As String = Now.ToString("yyyy-MM-dd")
        frm.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
       
    End Sub

    Private Sub ИмпортДанныхИзФайловXMLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ИмпортДанныхИзФайловXMLToolStripMenuItem.Click
        
    End Sub

    Private Sub СведенияАгентствToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СведенияАгентствToolStripMenuItem.Click

    End Sub

    Private Sub ЭлектроннаяФормаЭФЧАЗToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЭлектроннаяФормаЭФЧАЗToolStripMenuItem.Click
        ' IsNumeric rejects an empty or non-numeric code, so the Excel data form opens only once a
        ' numeric code is configured.
        If Not IsNumeric(obj_Shared.DefaultSettings_CODUOZ) Then
            MsgBox("Код уполномоченного органа занятости не присвоен.")
            Exit Sub
        End If
        Dim frmForm As New frmExcelData
        frmForm.MdiParent = Me
        frmForm.Show()
        frmForm.Location = New Point(0, 0)
    End Sub

    Private Sub ВакансииИОбучениеАстаныToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВакансииИОбучениеАстаныToolStripMenuItem.Click
        ' Opens the data form as an MDI child and moves it to the top-left after Show. The next
        ' three handlers follow the same pattern.
        Dim frmForm As New frmVaoData
        frmForm.MdiParent = Me
        frmForm.Show()
        frmForm.Location = New Point(0, 0)
    End Sub

    Private Sub ПорталGoJOBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПорталGoJOBToolStripMenuItem.Click
        Dim frmForm As New Form1
        frmForm.MdiParent = Me
        frmForm.Show()
        frmForm.Location = New Point(0, 0)
    End Sub

    Private Sub ГазетаТрудоустройствоИОбучениеАлматыToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ГазетаТрудоустройствоИОбучениеАлматыToolStripMenuItem.Click
        Dim frmForm As New frmTOAdata
        frmForm.MdiParent = Me
        frmForm.Show()
        frmForm.Location = New Point(0, 0)

    End Sub

   
    Private Sub ЧАЗОтделКадровToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЧАЗОтделКадровToolStripMenuItem.Click
        Dim frmForm As New frmOKdata
        frmForm.MdiParent = Me
        frmForm.Show()
        frmForm.Location = New Point(0, 0)
    End Sub

  
    ''' <summary>
    ''' The job-seeker menu items differ only in the group code passed on: SOISK for the full list,
    ''' and SOISK1 to SOISK3 for the narrower lists. How each code is interpreted is up to
    ''' frmSearch.
    ''' </summary>
    Private Sub ПолныйОбъёмToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПолныйОбъёмToolStripMenuItem.Click
        GetOpenForm("SOISK")
    End Sub

    Private Sub ПрямыеСоискателиToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПрямыеСоискателиToolStripMenuItem.Click
        GetOpenForm("SOISK1")
    End Sub

    Private Sub ЧастныеАгентстваToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЧастныеАгентстваToolStripMenuItem.Click
        GetOpenForm("SOISK2")
    End Sub

    Private Sub СредстваМассовойИнформацииToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СредстваМассовойИнформацииToolStripMenuItem.Click
        GetOpenForm("SOISK3")
    End Sub

    ''' <summary>
    ''' The employer items follow the same scheme with POU and POU1 to POU3. Each click opens a new
    ''' search window with its own temporary names.
    ''' </summary>
    Private Sub ВсеПредприятиядляАдминистраторовToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВсеПредприятиядляАдминистраторовToolStripMenuItem.Click
        GetOpenForm("POU")
    End Sub

    Private Sub ПрямыеРаботодателиToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПрямыеРаботодателиToolStripMenuItem.Click
       GetOpenForm("POU1")
    End Sub

    Private Sub ЧастныеАгентстваToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЧастныеАгентстваToolStripMenuItem1.Click
       GetOpenForm("POU2")
    End Sub

    Private Sub СредстваМассовойИнформацииToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СредстваМассовойИнформацииToolStripMenuItem1.Click
        GetOpenForm("POU3")
    End Sub
End Class
