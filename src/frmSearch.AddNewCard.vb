Imports PelreTec.DalreTroService

Partial Public Class frmSearch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens a blank card for the group the search window shows. Each branch gets an empty table
    ''' from the web service, adds one row, fills its defaults and shows the card.
    ''' </summary>
    Private Sub cmdAddNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAddNew.Click
        ' sSql stays Nothing unless one of the three card branches runs. Each of those branches
        ' assigns it a full query before the web service uses it.
        Dim sSql As String = Nothing

        ' The same group name also goes into each card's constructor. The POU and SOISK branches
        ' then check it again to fill one column of the new row.
        Select Case Me.m_sGroupName
            ' The four POU names share one query and one card. They differ only in the pou_type
            ' set further down.
            Case "POU", "POU1", "POU2", "POU3"
                ' WHERE 1=0 fetches only the column layout of uchet_info, with no data. The ifnull
                ' aliases keep the names fl_visible and fairgrounds, so the card's columns are
                ' named the same as in the table.
                sSql = "SELECT " & _
                ("uchet_info.NPP , " & _
                "uchet_info.region , " & _
                "uchet_info.uid , " & _
                "uchet_info.namepol , " & _
                "uchet_info.namekr , " & _
                "uchet_info.viddejt , " & _
                "uchet_info.gorod , " & _
                "uchet_info.address , " & _
                "uchet_info.fax , " & _
                "uchet_info.familyk , " & _
                "uchet_info.namek , " & _
                "uchet_info.otchk , " & _
                "uchet_info.phonek , " & _
                "uchet_info.mobilk , " & _
                "uchet_info.emailk , " & _
                "uchet_info.rnn , " & _
                "uchet_info.outnum , " & _
                "uchet_info.adrwww , " & _
                "uchet_info.descript , " & _
                "uchet_info.dateiz , " & _
                "uchet_info.datebeg , " & _
                "uchet_info.pou_type , " & _
                "ifnull(uchet_info.fairgrounds, FALSE) AS fairgrounds , " & _
                "uchet_info.icq , " & _
                "uchet_info.agent , " & _
                "uchet_info.skype , " & _
                "ifnull(uchet_info.fl_visible, FALSE) AS fl_visible , " & _
                "uchet_info.LINE_VER , " & _
                "uchet_info.url , " & _
                "uchet_info.avatar , " & _
                "uchet_info.istochnpp , " & _
                "uchet_info.istochpol , " & _
                "uchet_info.istochkr , " & _
                "1 AS FL_SEL  " & _
                "FROM uchet_info WHERE 1=0")
                ' ds starts as a new, empty WDS_TORTEDEX, so it is never Nothing. When the web
                ' service mode is not Yes, the card gets this dataset's own empty uchet_info table
                ' instead of one returned by the service.
                Dim ds As WDS_TORTEDEX = New WDS_TORTEDEX()
                If obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes Then
                    ' The returned dataset replaces the empty one. Its uchet_info table has no
                    ' rows, because the query ends in WHERE 1=0.
                    ds = obj_Shared.oService.uchet_infoFillFree(sSql)
                End If

                ' The card gets the fetched table and the group name, and the new row below is
                ' added through the card's binding source.
                Dim oCard = New PelreTec.frmCardPOU(ds.uchet_info, Me.m_sGroupName)
                ' новая запись
                oCard.KARTPOUBindingSource.AddNew()
                ' datebeg and dateiz both come from DateTime.Now. They are read in two separate
                ' calls, so the two values can differ by the few moments between the lines.
                oCard.KARTPOU_Row.datebeg = DateTime.Now
                ' uid takes the value kept in the shared default settings, not a value picked on
                ' the card.
                oCard.KARTPOU_Row.uid = obj_Shared.DefaultSettings_UID
                oCard.KARTPOU_Row.dateiz = DateTime.Now
                ' LINE_VER starts at 0 on the new row.
                oCard.KARTPOU_Row.LINE_VER = 0
                ' -1 is True in Visual Basic. FL_SEL starts as selected, while fl_visible and
                ' fairgrounds start as False, matching the ifnull(..., FALSE) defaults in the
                ' query.
                oCard.KARTPOU_Row.FL_SEL = -1
                ' 0 is False, the same default that ifnull(fl_visible, FALSE) gives in the query.
                oCard.KARTPOU_Row.fl_visible = 0
                oCard.KARTPOU_Row.fairgrounds = 0

                ' A new employer has no name yet, so the caption is cleared.
                oCard.lblNameInfo.Text = Nothing

                ' если на карточке надо отметить - тогда только сохраненного работодателя
                If oCard.DS_POU1.uchet_info.Select("FL_SEL <> 0").Length <> 0 Then
                    ' This runs only when at least one row of the card's DS_POU1.uchet_info table
                    ' has an FL_SEL other than 0.
                    oCard.KARTPOU_Row.FL_SEL = -1
                End If

                ' The digit after POU sets pou_type to 1, 2 or 3. Plain "POU" leaves pou_type
                ' unset.
                Select Case Me.m_sGroupName
                    ' Plain "POU" gets its own empty case so that it does not fall into Case Else
                    ' and show the error message.
                    Case "POU"
                    Case "POU1"
                        oCard.KARTPOU_Row.pou_type = 1
                    Case "POU2"
                        oCard.KARTPOU_Row.pou_type = 2
                    Case "POU3"
                        oCard.KARTPOU_Row.pou_type = 3
                    Case Else
                        ' The message includes the group name, so the value that matched none of
                        ' the cases can be seen.
                        MsgBox("Неожиданная ошибка. m_sGroupName = " & Me.m_sGroupName)
                End Select

                ' Commits the row with its defaults into the table before the card is shown.
                oCard.KARTPOUBindingSource.EndEdit()

                ' The card opens inside the same MDI parent. SetBounds then gives it the search
                ' window's position and size.
                oCard.MdiParent = Me.MdiParent
                ' Show comes before SetBounds, so the bounds set next replace wherever the MDI
                ' parent first places the new child.
                oCard.Show()
                ' Both forms share Me.MdiParent, so Left and Top are measured in the same client
                ' area, and the card lands exactly over the search window.
                oCard.SetBounds(Me.Left, Me.Top, Me.Width, Me.Height)

            ' No rows come back from this query, so only its column names matter here. prod_hran
            ' sorts the days from date_add to date_end into fixed codes: over 168, over 84, over
            ' 31, up to 7, up to 14, up to 21, and anything else, which is 22 to 31. For example,
            ' 10 days gives '00000$912N' and 25 days gives '00000$911M'. The cloked join replaces
            ' the last two characters of Codprof with zeros, so code 123456 joins sprprf code
            ' 123400.
            Case "VAK"
                ' WHERE 1=0 returns no rows, only the column layout, so the card gets an empty
                ' table shaped like this query. stag_let and stag_mes split stagspec, counted in
                ' months, into years and months: 29 gives 2 and 5.
                sSql = "SELECT " & _
                ("kadrvac.idvacansy  " & _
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
                ", 0 AS FL_SEL  " & _
                ", concat(ifnull(KVAL.codspec,''), ' ', ifnull(KVAL.NAMEKVAL_R, ''), ' ', ifnull(kadrvac.NAME_KVAL, '')) AS deKVAL  " & _
                ", concat(ifnull(SPEC.codspec,''), '  ', ifnull(SPEC.NAMESPEC_R,'')) AS deSPEC  " & _
                ", (  " & _
                "CASE " & _
                " WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) > 168 THEN " & _
                " '00000$916M' " & _
                " ELSE " & _
                " CASE " & _
                " WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) > 84 THEN " & _
                " '00000$913M' " & _
                " ELSE " & _
                " CASE " & _
                " WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) > 31 THEN " & _
                " '00000$912M' " & _
                " ELSE " & _
                " CASE " & _
                " WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) <= 7 THEN " & _
                " '00000$911N' " & _
                " ELSE " & _
                " CASE " & _
                " WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) <= 14 THEN " & _
                " '00000$912N' " & _
                " ELSE " & _
                " CASE " & _
                " WHEN datediff(kadrvac.date_end, `kadrvac`.`date_add`) <= 21 THEN " & _
                " '00000$913N' " & _
                " ELSE " & _
                " '00000$911M' " & _
                " End " & _
                " End " & _
                " End " & _
                " End " & _
                " End " & _
                " END) AS prod_hran " & _
                ", uchet_info.gorod AS pou_gorod " & _
                ", uchet_info.region AS pou_region " & _
                " FROM kadrvac " & _
                " LEFT JOIN uchet_info ON kadrvac.NPP = uchet_info.NPP" & _
                " LEFT JOIN cl_spec AS SPEC  ON SPEC.CODSPEC = kadrvac.COD_SPEC " & _
                " LEFT JOIN cl_spec AS KVAL ON KVAL.CODSPEC = kadrvac.COD_KVAL " & _
                " LEFT JOIN sprprf ON kadrvac.codprof = sprprf.COD " & _
                " LEFT JOIN sprprf as cloked on rpad( mid(kadrvac.Codprof, 1, length(kadrvac.Codprof) - 2),length(kadrvac.Codprof),'0') = cloked.Cod" & _
                " WHERE 1=0")

                ' This works as in the POU branch: the empty dataset keeps ds from being Nothing
                ' when the web service is not used.
                Dim ds As WDS_TORTEDEX = New WDS_TORTEDEX()
                If obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes Then
                    ' kadrvacFillFree returns a dataset whose kadrvac table is empty, because of
                    ' WHERE 1=0.
                    ds = obj_Shared.oService.kadrvacFillFree(sSql)
                End If

                ' The vacancy card gets the kadrvac table and the group name. No VAK-specific
                ' column is filled from the group name.
                Dim oCard = New PelreTec.frmCardVacancies(ds.kadrvac, Me.m_sGroupName)
                ' новая запись
                oCard.KARTVAKBindingSource.AddNew()
                ' Only date_add gets the current time. date_end gets no default here.
                oCard.KARTVAK_Row.date_add = DateTime.Now
                oCard.KARTVAK_Row.uid = obj_Shared.DefaultSettings_UID
                ' LINE_VER starts at 0 on the new row, as in the other branches.
                oCard.KARTVAK_Row.LINE_VER = 0

                ' разрешаем изменять НПП-работодателя
                oCard.btnGetPou.Enabled = True
                ' txtPou cannot be typed into, so the employer NPP is changed only through
                ' btnGetPou.
                oCard.txtPou.BackColor = Color.Bisque
                oCard.txtPou.ForeColor = Color.Maroon
                ' ReadOnly is what blocks typing. The Bisque and Maroon colors only mark the
                ' field.
                oCard.txtPou.ReadOnly = True

                ' EndEdit commits the new row with its defaults into the table before the card is
                ' shown.
                oCard.KARTVAKBindingSource.EndEdit()

                ' The card is placed in the search window's MDI parent, so it opens as a sibling
                ' of this window.
                oCard.MdiParent = Me.MdiParent
                oCard.Show()
                ' As in the POU branch, SetBounds after Show lays the card over the search window.
                oCard.SetBounds(Me.Left, Me.Top, Me.Width, Me.Height)

            ' The four SOISK names share one query and one card. The digit after SOISK later picks
            ' the PASSWD value.
            Case "SOISK", "SOISK1", "SOISK2", "SOISK3"
                ' WHERE 1=0 fetches only the job seeker column layout. The deKVAL and deSPEC
                ' display columns come along with it.
                sSql = "SELECT " & _
                ("modresreg.NPP      " & _
                ", modresreg.FAM      " & _
                ", modresreg.IM      " & _
                ", modresreg.OT      " & _
                ", modresreg.POL      " & _
                ", modresreg.DATERG      " & _
                ", modresreg.REGION      " & _
                ", modresreg.GOROD      " & _
                ", modresreg.ADDRESS      " & _
                ", modresreg.TEL      " & _
                ", modresreg.MOBIL      " & _
                ", modresreg.EMAIL      " & _
                ", modresreg.FAX      " & _
                ", modresreg.EDUCAT      " & _
                ", modresreg.UCHSTEP      " & _
                ", modresreg.PRIVATE      " & _
                ", modresreg.HABITSOFW      " & _
                ", modresreg.DOCUMENT      " & _
                ", modresreg.LOGIN      " & _
                ", modresreg.PASSWD      " & _
                ", modresreg.DATEIZ      " & _
                ", modresreg.DATEBEG      " & _
                ", modresreg.uid      " & _
                ", modresreg.COD_SPEC      " & _
                ", modresreg.COD_KVAL      " & _
                ", modresreg.NAME_KVAL      " & _
                ", modresreg.NAME_SUBSP      " & _
                ", modresreg.FL_VO      " & _
                ", modresreg.icq      " & _
                ", modresreg.agent      " & _
                ", modresreg.skype      " & _
                ", modresreg.LINE_VER      " & _
                ", ifnull(modresreg.fl_show_sex_age, FALSE) AS fl_show_sex_age      " & _
                ", modresreg.url      " & _
                ", modresreg.namepol      " & _
                ", modresreg.namekr      " & _
                ", modresreg.uchet_npp      " & _
                ", modresreg.descript      " & _
                ", modresreg.adrwww      " & _
                ", modresreg.avatar      " & _
                ", 1 AS FL_SEL      " & _
                ", concat(ifnull(KVAL.codspec,''), ' ', ifnull(KVAL.NAMEKVAL_R, ''), ' ', ifnull(modresreg.NAME_KVAL, '')) AS deKVAL      " & _
                ", concat(ifnull(SPEC.codspec,''), '  ', ifnull(SPEC.NAMESPEC_R,'')) AS deSPEC " & _
                " FROM modresreg " & _
                " LEFT JOIN cl_spec AS SPEC ON SPEC.CODSPEC = modresreg.COD_SPEC" & _
                " LEFT JOIN cl_spec AS KVAL ON KVAL.CODSPEC = modresreg.COD_KVAL" & _
                " WHERE 1=0")
                ' ds starts as an empty dataset, so the card still gets an empty modresreg table
                ' when the web service mode is not Yes.
                Dim ds As WDS_TORTEDEX = New WDS_TORTEDEX()
                If obj_Shared.g_WEB_SERVICE = obj_Shared.WEB_SERVICE.Yes Then
                    ' modresregFillFree returns a dataset whose modresreg table is empty, because
                    ' of WHERE 1=0.
                    ds = obj_Shared.oService.modresregFillFree(sSql)
                End If

                ' The brackets around ds only group the expression, so (ds).modresreg is the same
                ' table as ds.modresreg.
                Dim oCard = New PelreTec.frmKPU((ds).modresreg, Me.m_sGroupName)
                ' новая запись
                oCard.KARTKPUBindingSource.AddNew()
                ' Only DATEBEG gets the current time. DATEIZ is not set here, unlike dateiz in the
                ' POU branch.
                oCard.KARTKPU_Row.DATEBEG = DateTime.Now
                ' uid comes from the shared default settings, as in the other branches.
                oCard.KARTKPU_Row.uid = obj_Shared.DefaultSettings_UID
                oCard.KARTKPU_Row.LINE_VER = 0
                oCard.KARTKPU_Row.fl_show_sex_age = 0
                ' FL_VO starts as True (1, as its check box and the search's ДА store it).
                ' fl_show_sex_age starts as False, matching its ifnull default in the query.
                oCard.KARTKPU_Row.FL_VO = 1
                ' права для доступа
                Select Case Me.m_sGroupName
                    ' Plain "SOISK" leaves PASSWD unset. Its empty case does the same thing as
                    ' Case Else.
                    Case "SOISK"
                    Case "SOISK1"
                        ' PASSWD takes the digit after SOISK, so SOISK1 gives 1.
                        oCard.KARTKPU_Row.PASSWD = 1
                    Case "SOISK2"
                        oCard.KARTKPU_Row.PASSWD = 2
                    Case "SOISK2_5"
                        ' SOISK2_5 maps the same way as SOISK2 and gets 2.
                        oCard.KARTKPU_Row.PASSWD = 2
                    Case "SOISK3"
                        oCard.KARTKPU_Row.PASSWD = 3
                    Case "SOISK3_6"
                        ' SOISK3_6 maps the same way as SOISK3 and gets 3.
                        oCard.KARTKPU_Row.PASSWD = 3
                    ' An unmatched name here shows no message and leaves PASSWD unset, unlike the
                    ' POU branch, which reports it.
                    Case Else
                End Select

                ' The row's defaults, including any PASSWD, are committed before the card is
                ' shown.
                oCard.KARTKPUBindingSource.EndEdit()

                ' The card joins the same MDI parent as the search window.
                oCard.MdiParent = Me.MdiParent
                oCard.Show()
                ' SetBounds after Show gives the card the search window's position and size.
                oCard.SetBounds(Me.Left, Me.Top, Me.Width, Me.Height)

            ' For "RES" and any other group name, the button opens no card.
            Case "RES"

            Case Else

        End Select

    End Sub
End Class
