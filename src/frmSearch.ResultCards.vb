Partial Public Class frmSearch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the card-style form for the records returned by the search query sSql, choosing the
    ''' table, column list and card form from m_sGroupName. sSql becomes the derived table T, so it
    ''' must return NPP, or IDVACANSY for "VAK", because each branch joins its main table on that
    ''' column. sOrderBy is glued straight onto the last join condition, so it must be empty or
    ''' begin with a space. OpenTabl, in the other part of this class, builds near-identical queries
    ''' for the grid views.
    ''' </summary>
    Private Sub OpenKart(ByVal sSql As String, ByVal sOrderBy As String)
        ' Any failure inside ends in the single Catch at the bottom, which only shows the message.
        ' That covers the service call, reading a table from its result and constructing or
        ' showing the form, and in each case no card form is opened.
        Try
            ' The four POU names share one branch and the four SOISK names share another. Any
            ' other value, including an empty name, reaches Case Else.
            Select Case m_sGroupName
                Case "POU", "POU1", "POU2", "POU3"
                    ' The ifnull wrappers turn a NULL uid into 0, NULL namepol and gorod into
                    ' empty strings, and NULL fairgrounds and fl_visible into FALSE. FL_SEL is
                    ' fixed at 0 here, while the other three branches of this method set it to 1.
                    ' Because T is inner-joined on NPP, an NPP that appears twice in sSql's result
                    ' brings the same uchet_info row twice.
                    Dim sSelect As String = "SELECT uchet_info.NPP " & _
                    ", uchet_info.region " & _
                    ", ifnull(uchet_info.uid, 0) as  uid " & _
                    ", ifnull(uchet_info.namepol,'') as namepol " & _
                    ", uchet_info.namekr " & _
                    ", uchet_info.viddejt " & _
                    ", ifnull(uchet_info.gorod,'') as gorod " & _
                    ", uchet_info.address " & _
                    ", uchet_info.fax " & _
                    ", uchet_info.familyk " & _
                    ", uchet_info.namek " & _
                    ", uchet_info.otchk " & _
                    ", uchet_info.phonek " & _
                    ", uchet_info.mobilk " & _
                    ", uchet_info.emailk " & _
                    ", uchet_info.rnn " & _
                    ", uchet_info.outnum " & _
                    ", uchet_info.adrwww " & _
                    ", uchet_info.descript " & _
                    ", uchet_info.dateiz " & _
                    ", uchet_info.datebeg " & _
                    ", uchet_info.pou_type " & _
                    ", ifnull(uchet_info.fairgrounds, FALSE) AS fairgrounds " & _
                    ", uchet_info.icq " & _
                    ", uchet_info.agent " & _
                    ", uchet_info.skype " & _
                    ", ifnull(uchet_info.fl_visible, FALSE) AS fl_visible " & _
                    ", uchet_info.LINE_VER " & _
                    ", uchet_info.url " & _
                    ", uchet_info.avatar " & _
                    ", 0 AS FL_SEL " & _
                    ", uchet_info.istochnpp " & _
                    ", uchet_info.istochpol " & _
                    ", uchet_info.istochkr " & _
                    " FROM ( " & sSql & ") AS T " & _
                    " INNER JOIN uchet_info ON uchet_info.NPP = T.NPP " & sOrderBy
                    ' The returned object exposes one table per record kind, and this branch reads
                    ' only its uchet_info table.
                    Dim dsShema As DalreTroService.WDS_TORTEDEX = Nothing
                    ' The shared g_WEB_SERVICE switch decides where the finished SQL text is run.
                    ' It goes through the oService instance when the switch equals
                    ' WEB_SERVICE.Yes, and through TestService's method of the same name
                    ' otherwise.
                    If obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes Then
                        dsShema = obj_Shared.oService.uchet_infoFillFree(sSelect)
                    Else
                        dsShema = TestService.uchet_infoFillFree(sSelect)
                    End If
                    ' The group name is passed on unchanged, since all four POU variants share
                    ' this one query and differ only in that value.
                    Dim oCard As New frmCardPOU(dsShema.uchet_info, m_sGroupName)
                    ' The card gets the same MDI parent as this search form, so it opens as a
                    ' sibling window and not inside this form.
                    oCard.MdiParent = Me.MdiParent
                    ' Bounds are copied from this form before Show and applied again after it.
                    ' Whatever placement the card receives while being shown as an MDI child is
                    ' then replaced by the search form's exact position and size.
                    oCard.SetBounds(Left, Top, Width, Height)
                    oCard.Show()
                    oCard.SetBounds(Left, Top, Width, Height)
                ' "VAK" joins on IDVACANSY rather than NPP, and kadrvac.NPP then finds the
                ' uchet_info row whose namekr, gorod and region come back as pou_name, pou_gorod
                ' and pou_region. The cloked alias drops the last two characters of codprof and
                ' right-pads with '0' back to the original length, so codprof '123456' is matched
                ' to COD '123400'.
                Case "VAK"
                    ' Several columns are computed rather than read. stag_let and stag_mes split
                    ' stagspec by 12, so 27 gives 2 and 3. prof_name joins the cloked name and the
                    ' name whose COD equals codprof with ' -->' between them. deKVAL and deSPEC
                    ' join code and name parts with spaces, and each NULL part becomes an empty
                    ' string. Every lookup is a LEFT JOIN, so a vacancy with no match still
                    ' appears, with empty text in those columns.
                    Dim sSelect As String
                    ' prod_hran sorts the day count datediff(date_end, date_add) into one of seven
                    ' fixed labels, tested in order: above 168, above 84, above 31, then at most
                    ' 7, at most 14 and at most 21. For example, 20 days fails the first five
                    ' tests and gets '00000$913N', while 25 days gets the final '00000$911M'. A
                    ' date_end before date_add gives a negative count and lands in the at-most-7
                    ' label. NULL dates make every test unknown, so they also get the final label.
                    sSelect = "SELECT kadrvac.idvacansy  " & _
                    ",kadrvac.uid  " & _
                    ",kadrvac.unid  " & _
                    ",kadrvac.codprof  " & _
                    ",kadrvac.utprof  " & _
                    ", kadrvac.viddejt  " & _
                    ", kadrvac.graf  " & _
                    ", kadrvac.doljnost  " & _
                    ", kadrvac.placerab  " & _
                    ", kadrvac.zan  " & _
                    ", kadrvac.oplatafrom  " & _
                    ", kadrvac.oplatato  " & _
                    ", kadrvac.kolvak  " & _
                    ", kadrvac.obraz  " & _
                    ", kadrvac.stag  " & _
                    ", kadrvac.nac  " & _
                    ", kadrvac.pol  " & _
                    ", kadrvac.vozrastfrom  " & _
                    ", kadrvac.vozrastto  " & _
                    ", kadrvac.dolg_obyaz  " & _
                    ", kadrvac.dolg_znat  " & _
                    ", kadrvac.treb_kval  " & _
                    ", kadrvac.date_add  " & _
                    ", kadrvac.date_end  " & _
                    ", kadrvac.fl_bolashak  " & _
                    ", kadrvac.oldspec_gr  " & _
                    ", kadrvac.oldspec_pgr  " & _
                    ", kadrvac.oldspec_sp  " & _
                    ", kadrvac.COD_SPEC  " & _
                    ", kadrvac.COD_KVAL  " & _
                    ", kadrvac.NAME_KVAL  " & _
                    ", kadrvac.NAME_SUBSP  " & _
                    ", kadrvac.FL_VO  " & _
                    ", kadrvac.stagspec  " & _
                    ", kadrvac.notinquiry  " & _
                    ", kadrvac.urobr  " & _
                    ", kadrvac.NPP  " & _
                    ", kadrvac.LINE_VER  " & _
                    ", kadrvac.url  " & _
                    ", kadrvac.DATEIZ  " & _
                    ", kadrvac.show_count  " & _
                    ", uchet_info.namekr AS pou_name  " & _
                    ", concat(ifnull(cloked.NAME_KR_R,''), ' -->', ifnull(sprprf.NAME_KR_R,'')) AS prof_name  " & _
                    ", kadrvac.stagspec DIV 12 AS stag_let  " & _
                    ", kadrvac.stagspec MOD 12 AS stag_mes  " & _
                    ", 1 AS FL_SEL  " & _
                    ", concat(ifnull(KVAL.codspec,''), ' ', ifnull(KVAL.NAMEKVAL_R, ''), ' ', ifnull(kadrvac.NAME_KVAL, '')) AS deKVAL  " & _
                    ", concat(ifnull(SPEC.codspec,''), '  ', ifnull(SPEC.NAMESPEC_R,'')) AS deSPEC  " & _
                    ", (  " & _
                    "CASE  " & _
                    "WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) > 168" & _
                    " THEN  " & _
                    "'00000$916M'  " & _
                    "ELSE  " & _
                    "CASE  " & _
                    "WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) > 84" & _
                    " THEN  " & _
                    "'00000$913M'  " & _
                    "ELSE  " & _
                    "CASE  " & _
                    "WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) > 31" & _
                    " THEN  " & _
                    "'00000$912M'  " & _
                    "ELSE  " & _
                    "CASE  " & _
                    "WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) <= 7" & _
                    " THEN  " & _
                    "'00000$911N'  " & _
                    "ELSE  " & _
                    "CASE  " & _
                    "WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) <= 14" & _
                    " THEN  " & _
                    "'00000$912N'  " & _
                    "ELSE  " & _
                    "CASE  " & _
                    "WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) <= 21" & _
                    " THEN  " & _
                    "'00000$913N'  " & _
                    "ELSE  " & _
                    "'00000$911M'  " & _
                    "End  " & _
                    "End  " & _
                    "End  " & _
                    "End  " & _
                    "End  " & _
                    "END) AS prod_hran " & _
                    ", uchet_info.gorod AS pou_gorod " & _
                    ", uchet_info.region AS pou_region " & _
                    " FROM ( " & sSql & ") AS T " & _
                    " INNER JOIN kadrvac ON kadrvac.IDVACANSY = T.IDVACANSY " & _
                    " LEFT JOIN uchet_info ON kadrvac.NPP = uchet_info.NPP" & _
                    " LEFT JOIN cl_spec AS SPEC " & _
                    " ON SPEC.CODSPEC = kadrvac.COD_SPEC " & _
                    " LEFT JOIN cl_spec AS KVAL" & _
                    " ON KVAL.CODSPEC = kadrvac.COD_KVAL " & _
                    " LEFT JOIN sprprf ON kadrvac.codprof = sprprf.COD " & _
                    " LEFT JOIN sprprf AS cloked ON rpad(mid(kadrvac.codprof, 1, length(kadrvac.codprof) - 2), length(kadrvac.codprof), '0') = cloked.COD" & sOrderBy
                    ' Same routing as the POU branch, but kadrvacFillFree is called and only the
                    ' kadrvac table of the result is read.
                    Dim dsShema As DalreTroService.WDS_TORTEDEX = Nothing
                    If obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes Then
                        dsShema = obj_Shared.oService.kadrvacFillFree(sSelect)
                    Else
                        dsShema = TestService.kadrvacFillFree(sSelect)
                    End If
                    ' frmCardVacancies receives the kadrvac table, computed columns included,
                    ' together with the group name.
                    Dim oCard As New frmCardVacancies(dsShema.kadrvac, m_sGroupName)
                    oCard.MdiParent = Me.MdiParent
                    ' Same before-and-after SetBounds as in the POU branch.
                    oCard.SetBounds(Left, Top, Width, Height)
                    oCard.Show()
                    oCard.SetBounds(Left, Top, Width, Height)
                Case "SOISK", "SOISK1", "SOISK2", "SOISK3"
                    ' In this branch GOROD, uid and namepol get ifnull defaults of '' or 0; the
                    ' grid query in OpenTabl reads them raw. deKVAL and deSPEC are built as in the
                    ' vacancy branch. They come from the same cl_spec table joined twice under the
                    ' aliases SPEC and KVAL, once on COD_SPEC and once on COD_KVAL.
                    Dim sSelect As String = "SELECT modresreg.NPP " & _
                "     , modresreg.FAM " & _
                "     , modresreg.IM " & _
                "     , modresreg.OT " & _
                "     , modresreg.POL " & _
                "     , modresreg.DATERG " & _
                "     , modresreg.REGION " & _
                "     , ifnull(modresreg.GOROD,'') as GOROD " & _
                "     , modresreg.ADDRESS " & _
                "     , modresreg.TEL " & _
                "     , modresreg.MOBIL " & _
                "     , modresreg.EMAIL " & _
                "     , modresreg.FAX " & _
                "     , modresreg.EDUCAT " & _
                "     , modresreg.UCHSTEP " & _
                "     , modresreg.PRIVATE " & _
                "     , modresreg.HABITSOFW " & _
                "     , modresreg.DOCUMENT " & _
                "     , modresreg.LOGIN " & _
                "     , modresreg.PASSWD " & _
                "     , modresreg.DATEIZ " & _
                "     , modresreg.DATEBEG " & _
                "     , ifnull(modresreg.uid,0) as uid " & _
                "     , modresreg.COD_SPEC " & _
                "     , modresreg.COD_KVAL " & _
                "     , modresreg.NAME_KVAL " & _
                "     , modresreg.NAME_SUBSP " & _
                "     , modresreg.FL_VO " & _
                "     , modresreg.icq " & _
                "     , modresreg.agent " & _
                "     , modresreg.skype " & _
                "     , modresreg.LINE_VER " & _
                "     , ifnull(modresreg.fl_show_sex_age, FALSE) AS fl_show_sex_age " & _
                "     , modresreg.url " & _
                "     , ifnull(modresreg.namepol,'') as namepol " & _
                "     , modresreg.namekr " & _
                "     , modresreg.uchet_npp " & _
                "     , modresreg.descript " & _
                "     , modresreg.adrwww " & _
                "     , modresreg.avatar " & _
                "     , 1 AS FL_SEL " & _
                "     , concat(ifnull(KVAL.codspec,''), ' ', ifnull(KVAL.NAMEKVAL_R, ''), ' ', ifnull(modresreg.NAME_KVAL, '')) AS deKVAL " & _
                "     , concat(ifnull(SPEC.codspec,''), '  ', ifnull(SPEC.NAMESPEC_R,'')) AS deSPEC " & _
                " FROM ( " & sSql & ") AS T " & _
                " INNER JOIN modresreg ON modresreg.NPP = T.NPP" & _
                " LEFT JOIN cl_spec AS SPEC" & _
                " ON SPEC.CODSPEC = modresreg.COD_SPEC" & _
                " LEFT JOIN cl_spec AS KVAL" & _
                " ON KVAL.CODSPEC = modresreg.COD_KVAL" & sOrderBy
                    ' modresregFillFree runs the query on whichever side g_WEB_SERVICE selects,
                    ' and the card is built from the modresreg table of the result.
                    Dim dsShema As DalreTroService.WDS_TORTEDEX = Nothing
                    If obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes Then
                        dsShema = obj_Shared.oService.modresregFillFree(sSelect)
                    Else
                        dsShema = TestService.modresregFillFree(sSelect)
                    End If
                    ' frmKPU receives the group name, which is the only value that tells the four
                    ' SOISK variants apart at this point.
                    Dim oCard As New frmKPU(dsShema.modresreg, m_sGroupName)
                    oCard.MdiParent = Me.MdiParent
                    oCard.SetBounds(Left, Top, Width, Height)
                    oCard.Show()
                    oCard.SetBounds(Left, Top, Width, Height)
                ' "RES" rows come from resume keyed on NPP. resume.CODREG is matched to
                ' modresreg.npp to add FIO, modresreg_gorod and modresreg_region. FIO joins FAM,
                ' IM and OT with single spaces, with NULL parts treated as empty.
                Case "RES"
                    Dim sSelect As String
                    ' The STAG split, prof_name and deKVAL/deSPEC follow the vacancy branch, with
                    ' resume.STAG and resume.cod in place of stagspec and codprof. prod_hran uses
                    ' the same seven-way bucketing on datediff(DATEEND, DATEBEG). A resume whose
                    ' DATEEND is 100 days after DATEBEG passes the above-84 test and gets
                    ' '00000$913M'.
                    sSelect = "SELECT resume.NPP " & _
                    " , resume.CODREG " & _
                    " , resume.UTPROF " & _
                    " , resume.COD " & _
                    " , resume.MANY " & _
                    " , resume.PLACEOE " & _
                    " , resume.TYPEJ " & _
                    " , resume.SHEDULE " & _
                    " , resume.STAG " & _
                    " , resume.TEXTRES " & _
                    " , resume.KEEPING " & _
                    " , resume.DATEIZ " & _
                    " , resume.DATEBEG " & _
                    " , resume.DATEEND " & _
                    " , resume.REGION " & _
                    " , resume.group " & _
                    " , resume.pgroup " & _
                    " , resume.prof " & _
                    " , resume.uid " & _
                    " , resume.COD_SPEC " & _
                    " , resume.COD_KVAL " & _
                    " , resume.NAME_SUBSP " & _
                    " , resume.NAME_KVAL " & _
                    " , resume.FL_VO " & _
                    " , resume.LINE_VER " & _
                    " , resume.url " & _
                    " , resume.kolres " & _
                    " , resume.show_count " & _
                    " , concat(ifnull(cloked.name_kr_r,''), ' -->', ifnull(sprprf.NAME_KR_R,'')) AS prof_name " & _
                    " , 1 AS FL_SEL " & _
                    " , resume.STAG DIV 12 AS stag_let " & _
                    " , resume.STAG MOD 12 AS stag_mes " & _
                    " , concat(ifnull(KVAL.codspec,''), ' ', ifnull(KVAL.NAMEKVAL_R, ''), ' ', ifnull(resume.NAME_KVAL, '')) AS deKVAL " & _
                    " , concat(ifnull(SPEC.codspec,''), '  ', ifnull(SPEC.NAMESPEC_R,'')) AS deSPEC " & _
                    " , (  " & _
                    "CASE  " & _
                    "WHEN datediff(resume.DATEEND, resume.DATEBEG) > 168" & _
                    " THEN  " & _
                    "'00000$916M'  " & _
                    "ELSE  " & _
                    "CASE  " & _
                    "WHEN datediff(resume.DATEEND, resume.DATEBEG) > 84" & _
                    " THEN  " & _
                    "'00000$913M'   " & _
                    "ELSE  " & _
                    "CASE  " & _
                    "WHEN datediff(resume.DATEEND, resume.DATEBEG) > 31" & _
                    " THEN  " & _
                    "'00000$912M'  " & _
                    "ELSE  " & _
                    "CASE  " & _
                    "WHEN datediff(resume.DATEEND, resume.DATEBEG) <= 7" & _
                    " THEN  " & _
                    "'00000$911N'  " & _
                    "ELSE  " & _
                    "CASE  " & _
                    "WHEN datediff(resume.DATEEND, resume.DATEBEG) <= 14" & _
                    " THEN  " & _
                    "'00000$912N'  " & _
                    "ELSE  " & _
                    "CASE  " & _
                    "WHEN datediff(resume.DATEEND, resume.DATEBEG) <= 21" & _
                    " THEN  " & _
                    "'00000$913N'  " & _
                    "ELSE  " & _
                    "'00000$911M'  " & _
                    "End  " & _
                    "End  " & _
                    "End  " & _
                    "End  " & _
                    "End  " & _
                    "END) AS prod_hran " & _
                    " , concat(ifnull(modresreg.FAM,''), ' ', ifnull(modresreg.IM,''), ' ', ifnull(modresreg.OT, '')) AS FIO " & _
                    " , modresreg.gorod as modresreg_gorod " & _
                    " , modresreg.region as modresreg_region " & _
                    " FROM ( " & sSql & ") AS T " & _
                    " INNER JOIN resume ON resume.NPP = T.NPP" & _
                    " LEFT JOIN sprprf ON resume.cod = sprprf.COD" & _
                    " LEFT JOIN modresreg ON modresreg.npp = resume.CODREG" & _
                    " LEFT JOIN cl_spec AS SPEC" & _
                    " ON SPEC.CODSPEC = resume.COD_SPEC" & _
                    " LEFT JOIN cl_spec AS KVAL" & _
                    " ON KVAL.CODSPEC = resume.COD_KVAL" & _
                    " LEFT JOIN sprprf AS cloked ON rpad(mid(resume.cod, 1, length(resume.cod) - 2), length(resume.cod), '0') = cloked.COD" & sOrderBy
                    ' tabresumeFillFree is called, and the tabresume table of its result is read.
                    Dim dsShema As DalreTroService.WDS_TORTEDEX = Nothing
                    If obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes Then
                        dsShema = obj_Shared.oService.tabresumeFillFree(sSelect)
                    Else
                        dsShema = TestService.tabresumeFillFree(sSelect)
                    End If
                    ' Unlike the other three cards, frmResume is constructed from the table alone,
                    ' without m_sGroupName.
                    Dim oCard As New frmResume(dsShema.tabresume)
                    oCard.MdiParent = Me.MdiParent
                    oCard.SetBounds(Left, Top, Width, Height)
                    oCard.Show()
                    oCard.SetBounds(Left, Top, Width, Height)
                ' Any group name not listed above shows a fixed message box and leaves without
                ' running a query or opening anything.
                Case Else
                    MsgBox("Ошибка Select")
                    Exit Sub
            End Select

        Catch ex As Exception
            ' Only the exception message is shown and nothing is rethrown, so the caller of
            ' OpenKart cannot tell whether a card was opened.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
