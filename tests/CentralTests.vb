''' <summary>
''' The central database as the program reaches it: the web service's methods (oService, as the
''' windows call them after sign-in), whose server side is the module TestService.
''' </summary>
Public Class CentralTests

    ' A mark that keeps the rows of one run apart from the seed and from earlier runs.
    Private ReadOnly m_Mark As String = "CT" & DateTime.Now.ToString("HHmmssfff")

    ''' <summary>
    ''' Each call builds a new proxy, so no state is kept between calls; tests that call Service
    ''' more than once each get their own instance.
    ''' </summary>
    Private Function Service() As DalreTroService.DalreTro
        ' The address comes from the program's setting (this machine's service stand-in).
        Return New DalreTroService.DalreTro
    End Function

    ''' <summary>
    ''' Gives back the service's answer as text, so counts are compared as strings such as "1", and
    ''' a refused statement comes back as the text "Запрещено" rather than as an error.
    ''' </summary>
    Private Function Scalar(ByVal sql As String) As String
        Return Service.ReturnScalar(sql)
    End Function

    ''' <summary>
    ''' Builds a kadrvac row in ds and leaves it there as an added row, so the caller sends it with
    ''' the next update; the employer's key goes into NPP.
    ''' </summary>
    Private Function NewVacancy(ByVal ds As DalreTroService.WDS_TORTEDEX, ByVal id As Integer, ByVal employer As Integer) As DalreTroService.WDS_TORTEDEX.kadrvacRow
        Dim r As DalreTroService.WDS_TORTEDEX.kadrvacRow = ds.kadrvac.NewkadrvacRow
        ' utprof takes the run's mark, so queries can find this run's vacancies apart from the
        ' seed and earlier runs.
        r.idvacansy = id : r.NPP = employer : r.uid = 1 : r.kolvak = 1 : r.codprof = "201" : r.utprof = m_Mark
        r.LINE_VER = 0 : r.FL_SEL = 0 : r.prof_name = "" : r.deKVAL = "" : r.deSPEC = ""
        ds.kadrvac.AddkadrvacRow(r)
        Return r
    End Function

    ''' <summary>
    ''' Builds an uchet_info card in ds; the source name goes into namepol, namekr and istochpol.
    ''' </summary>
    Private Function NewCard(ByVal ds As DalreTroService.WDS_TORTEDEX, ByVal npp As Integer, ByVal source As String) As DalreTroService.WDS_TORTEDEX.uchet_infoRow
        Dim r As DalreTroService.WDS_TORTEDEX.uchet_infoRow = ds.uchet_info.Newuchet_infoRow
        ' rnn takes the run's mark, which the card counts further down select on.
        r.NPP = npp : r.uid = 1 : r.pou_type = "3" : r._region = "19011" : r.gorod = "19011" : r.rnn = m_Mark
        r.namepol = source : r.namekr = source : r.istochpol = source
        r.LINE_VER = 0 : r.FL_SEL = 0 : r.fairgrounds = 0 : r.fl_visible = 1
        ds.uchet_info.Adduchet_infoRow(r)
        Return r
    End Function

    ''' <summary>
    ''' Builds a modresreg seeker in ds, with the agency's name in namepol.
    ''' </summary>
    Private Function NewSeeker(ByVal ds As DalreTroService.WDS_TORTEDEX, ByVal npp As Integer, ByVal agency As String) As DalreTroService.WDS_TORTEDEX.modresregRow
        Dim r As DalreTroService.WDS_TORTEDEX.modresregRow = ds.modresreg.NewmodresregRow
        ' FAM takes the run's mark, which the duplicate-seeker check counts on.
        r.NPP = npp : r.FAM = m_Mark : r.IM = "Тест" : r.PASSWD = "2" : r.uid = 1 : r.GOROD = "19011" : r._REGION = "19"
        r.namepol = agency : r.LINE_VER = 0 : r.FL_SEL = 0 : r.fl_show_sex_age = 0
        ds.modresreg.AddmodresregRow(r)
        Return r
    End Function

    ''' <summary>
    ''' The count taken before the refused DELETE is compared with the count after it. This shows
    ''' the statement did not run, not just that its answer was refused.
    ''' </summary>
    <Test()> Public Sub ReturnScalarRunsOnlySelect()
        Dim before As String = Scalar("SELECT COUNT(*) FROM kadrvac")
        Check.That(IsNumeric(before), "a SELECT is answered with its value")
        Check.Equal("Запрещено", Scalar("DELETE FROM kadrvac"), "any other statement is refused")
        Check.Equal(before, Scalar("SELECT COUNT(*) FROM kadrvac"), "the refused statement did not run")
    End Sub

    ''' <summary>
    ''' Snapshots of SUM(kolvak) and the seeker count are taken first. After each refused FillFree
    ''' returns Nothing, the snapshots are compared again.
    ''' </summary>
    <Test()> Public Sub FillFreeRunsOnlySelect()
        Dim svc As DalreTroService.DalreTro = Service()
        Dim places As String = Scalar("SELECT SUM(kolvak) FROM kadrvac")
        Dim seekers As String = Scalar("SELECT COUNT(*) FROM modresreg")
        Check.That(svc.kadrvacFillFree("SELECT * FROM kadrvac").kadrvac.Count > 0, "a SELECT fills the vacancies")
        Check.That(svc.kadrvacFillFree("UPDATE kadrvac SET kolvak = 0") Is Nothing, "an UPDATE is refused")
        Check.That(svc.modresregFillFree("DELETE FROM modresreg") Is Nothing, "a DELETE is refused")
        Check.That(svc.tabresumeFillFree("DROP TABLE resume") Is Nothing, "a DROP is refused")
        Check.Equal(places, Scalar("SELECT SUM(kolvak) FROM kadrvac"), "the refused UPDATE did not run")
        Check.Equal(seekers, Scalar("SELECT COUNT(*) FROM modresreg"), "the refused DELETE did not run")
    End Sub

    ''' <summary>
    ''' The vacancy is sent together with one inyaz row in a single dataset. The new key and the
    ''' language's link are both read back from the database.
    ''' </summary>
    <Test()> Public Sub KadrvacUpdateSavesNewVacancyWithItsLanguage()
        Dim ds As New DalreTroService.WDS_TORTEDEX
        Dim vacancy As DalreTroService.WDS_TORTEDEX.kadrvacRow = NewVacancy(ds, -1, 1)
        vacancy.dolg_znat = "   "
        Dim language As DalreTroService.WDS_TORTEDEX.inyazRow = ds.inyaz.NewinyazRow
        ' CODVAC is 1, not the vacancy's key; the check on the language expects the server to
        ' store it under the key it gives the vacancy.
        language.NPP = 0 : language.CODVAC = 1 : language.LANG = "DE" : language.LEVEL = "2" : language.DATEIZ = Today : language.DATEBEG = Today
        ds.inyaz.AddinyazRow(language)

        Dim sError As String = Nothing
        ' The key is read from the returned dataset, not from ds, whose vacancy still holds -1.
        Dim saved As DalreTroService.WDS_TORTEDEX = Service.KadrvacUpdate(ds, sError)

        Dim id As Integer = saved.kadrvac(0).idvacansy
        Check.That(id > 0, "the vacancy gets the database's key")
        ' The returned row carries pou_name, the employer's namekr for NPP 1, even though the sent
        ' row left it unset.
        Check.Equal(Scalar("SELECT namekr FROM uchet_info WHERE NPP = 1"), saved.kadrvac(0).pou_name, "it comes back as the windows show it, with the employer's name")
        Check.Equal("DE", Scalar("SELECT LANG FROM inyaz WHERE CODVAC = " & id), "the language is saved under the new key")
        Check.Equal("1", Scalar("SELECT COUNT(*) FROM kadrvac WHERE idvacansy = " & id & " AND dolg_znat IS NULL"), "a blank text is saved as empty")
    End Sub

    ''' <summary>
    ''' Renames employer card NPP 2 through a vacancy's pou_name, which is shared seed data.
    ''' </summary>
    <Test()> Public Sub KadrvacUpdateRenamesTheEmployer()
        Dim ds As New DalreTroService.WDS_TORTEDEX
        NewVacancy(ds, -1, 2)
        Dim sError As String = Nothing
        Dim saved As DalreTroService.WDS_TORTEDEX = Service.KadrvacUpdate(ds, sError)
        Dim sOld As String = saved.kadrvac(0).pou_name
        ' The Finally block restores the old name even when the check fails, so card 2 is left as
        ' it was found for other tests.
        Try
            saved.kadrvac(0).pou_name = sOld & " " & m_Mark
            saved = Service.KadrvacUpdate(saved, sError)
            Check.Equal(sOld & " " & m_Mark, Scalar("SELECT namekr FROM uchet_info WHERE NPP = 2"), "the employer's short name follows the vacancy's")
        Finally
            saved.kadrvac(0).pou_name = sOld
            Service.KadrvacUpdate(saved, sError)
        End Try
    End Sub

    ''' <summary>
    ''' Two cards share one source name. Renaming one through a header update must rename both.
    ''' </summary>
    <Test()> Public Sub HeaderUpdateRenamesEveryCardOfTheSource()
        Dim svc As DalreTroService.DalreTro = Service()
        Dim sError As String = Nothing
        Dim source As String = "Газета " & m_Mark
        Dim first As New DalreTroService.WDS_TORTEDEX
        NewCard(first, -1, source)
        ' Each card is saved on its own call; the second key is expected to be greater than the
        ' first.
        Dim npp1 As Integer = svc.uchet_infoHeaderUpdate(first, sError).uchet_info(0).NPP
        Dim second As New DalreTroService.WDS_TORTEDEX
        NewCard(second, -1, source)
        Dim npp2 As Integer = svc.uchet_infoHeaderUpdate(second, sError).uchet_info(0).NPP
        Check.That(npp1 > 0 AndAlso npp2 > npp1, "each new card gets its key")

        Dim ds As New DalreTroService.WDS_TORTEDEX
        ' The card is fetched back from the server, so the edits below apply to the stored row
        ' with key npp1.
        ds.uchet_info.Merge(svc.uchet_infoFillByNPP(npp1))
        ds.uchet_info(0).istochpol = source & " 2"
        ' A blank descript is expected to be stored as NULL, which the count below also requires.
        ds.uchet_info(0).descript = " "
        svc.uchet_infoHeaderUpdate(ds, sError)

        Check.Equal("2", Scalar("SELECT COUNT(*) FROM uchet_info WHERE istochpol = '" & source & " 2' AND descript IS NULL AND NPP IN (" & npp1 & "," & npp2 & ")"), "both cards of the source are renamed")
    End Sub

    ''' <summary>
    ''' Deleting a source's card must also delete the vacancies stored under its NPP.
    ''' </summary>
    <Test()> Public Sub HeaderDeleteRemovesTheSourceWithItsVacancies()
        Dim svc As DalreTroService.DalreTro = Service()
        Dim sError As String = Nothing
        Dim source As String = "Журнал " & m_Mark
        Dim card As New DalreTroService.WDS_TORTEDEX
        NewCard(card, -1, source)
        Dim npp As Integer = svc.uchet_infoHeaderUpdate(card, sError).uchet_info(0).NPP
        Dim vacancies As New DalreTroService.WDS_TORTEDEX
        NewVacancy(vacancies, -1, npp)
        svc.KadrvacUpdate(vacancies, sError)
        Check.Equal("1", Scalar("SELECT COUNT(*) FROM kadrvac WHERE NPP = " & npp), "the source has a vacancy")

        Dim ds As New DalreTroService.WDS_TORTEDEX
        ds.uchet_info.Merge(svc.uchet_infoFillByNPP(npp))
        ds.uchet_info(0).Delete()
        ' GetChanges leaves only the deleted row, so the header update receives just that
        ' deletion.
        svc.uchet_infoHeaderUpdate(CType(ds.GetChanges, DalreTroService.WDS_TORTEDEX), sError)

        Check.Equal("0", Scalar("SELECT COUNT(*) FROM uchet_info WHERE istochpol = '" & source & "'"), "the source's cards are deleted")
        Check.Equal("0", Scalar("SELECT COUNT(*) FROM kadrvac WHERE NPP = " & npp), "and their vacancies")
    End Sub

    ''' <summary>
    ''' Runs in three phases on one seeker: it is saved, its agency is renamed, then a resume is
    ''' added and the seeker is deleted. Each phase refetches the row by its key.
    ''' </summary>
    <Test()> Public Sub AgencyHeaderUpdateRenamesAndDeletesItsSeekers()
        Dim svc As DalreTroService.DalreTro = Service()
        Dim sError As String = Nothing
        Dim agency As String = "Агентство " & m_Mark
        Dim seeker As New DalreTroService.WDS_TORTEDEX
        NewSeeker(seeker, -1, agency)
        Dim npp As Integer = svc.modresregHeaderUpdate(seeker, sError).modresreg(0).NPP
        Check.That(npp > 0, "the seeker gets its key")

        Dim ds As New DalreTroService.WDS_TORTEDEX
        ds.modresreg.Merge(svc.modresregFillbyNPP(npp))
        ds.modresreg(0).namepol = agency & " 2"
        svc.modresregHeaderUpdate(ds, sError)
        Check.Equal(agency & " 2", Scalar("SELECT namepol FROM modresreg WHERE NPP = " & npp), "the agency's name is changed")

        Dim withResume As New DalreTroService.WDS_TORTEDEX
        withResume.modresreg.Merge(svc.modresregFillbyNPP(npp))
        Dim r As DalreTroService.WDS_TORTEDEX.tabresumeRow = withResume.tabresume.NewtabresumeRow
        ' CODREG = npp ties the resume to the seeker saved above; NPP -1 marks the resume as new.
        r.NPP = -1 : r.CODREG = npp : r.UTPROF = m_Mark : r.LINE_VER = 0 : r.FL_SEL = 0 : r.prof_name = "" : r.deKVAL = "" : r.deSPEC = "" : r.FIO = ""
        withResume.tabresume.AddtabresumeRow(r)
        svc.modresregUpdate(withResume, sError)
        Check.Equal("1", Scalar("SELECT COUNT(*) FROM resume WHERE CODREG = " & npp), "the seeker has a resume")

        Dim gone As New DalreTroService.WDS_TORTEDEX
        gone.modresreg.Merge(svc.modresregFillbyNPP(npp))
        gone.modresreg(0).Delete()
        ' Only the deleted seeker row is sent. Its resume is expected to go with it.
        svc.modresregHeaderUpdate(CType(gone.GetChanges, DalreTroService.WDS_TORTEDEX), sError)
        Check.Equal("0", Scalar("SELECT COUNT(*) FROM modresreg WHERE NPP = " & npp), "the agency's seekers are deleted")
        Check.Equal("0", Scalar("SELECT COUNT(*) FROM resume WHERE CODREG = " & npp), "with their resumes")
    End Sub

    ''' <summary>
    ''' The same media card with one vacancy is imported twice. The count below expects the second
    ''' pass to bring no vacancy.
    ''' </summary>
    <Test()> Public Sub UpdateUchetModResSkipsVacanciesOfAKnownMediaCard()
        Dim svc As DalreTroService.DalreTro = Service()
        Dim sError As String = Nothing
        For i As Integer = 1 To 2
            Dim ds As New DalreTroService.WDS_TORTEDEX
            NewCard(ds, -1, "Радио " & m_Mark)
            ' The vacancy's NPP is -1, the same value as the new card's in this dataset.
            NewVacancy(ds, -1, -1).utprof = "Радио " & m_Mark
            svc.UpdateUchetModRes(ds, False, sError)
        Next
        ' Two passes, each sending one vacancy, leave one stored row: 2 sent, 1 kept.
        Check.Equal("1", Scalar("SELECT COUNT(*) FROM kadrvac WHERE utprof = 'Радио " & m_Mark & "'"), "the second import of the same media card brings no vacancy")

        ' The known card again without any vacancy (its server side called directly, as this build has it).
        Dim cardOnly As New DalreTroService.WDS_TORTEDEX
        NewCard(cardOnly, -1, "Радио " & m_Mark)
        Check.That(TestService.UpdateUchetModRes(cardOnly, False, sError) IsNot Nothing, "the import of the card alone is done")
        Check.Equal("1", Scalar("SELECT COUNT(*) FROM uchet_info WHERE rnn = '" & m_Mark & "'"), "and stores no second card")
    End Sub

    ''' <summary>
    ''' A seeker with LOGIN set to the mark and PASSWD "3" is imported with a resume, then again
    ''' alone. The repeat must neither fail nor add a second seeker.
    ''' </summary>
    <Test()> Public Sub UpdateUchetModResTakesAKnownSeekerWithoutResumes()
        Dim sError As String = Nothing
        Dim first As New DalreTroService.WDS_TORTEDEX
        Dim seeker As DalreTroService.WDS_TORTEDEX.modresregRow = NewSeeker(first, -1, "")
        seeker.PASSWD = "3" : seeker.LOGIN = m_Mark
        Dim r As DalreTroService.WDS_TORTEDEX.tabresumeRow = first.tabresume.NewtabresumeRow
        ' CODREG -1 matches the new seeker's NPP -1 within this dataset.
        r.NPP = -1 : r.CODREG = -1 : r.UTPROF = m_Mark : r.LINE_VER = 0 : r.FL_SEL = 0 : r.prof_name = "" : r.deKVAL = "" : r.deSPEC = "" : r.FIO = ""
        first.tabresume.AddtabresumeRow(r)
        TestService.UpdateUchetModRes(first, False, sError)
        Check.Equal("1", Scalar("SELECT COUNT(*) FROM resume WHERE UTPROF = '" & m_Mark & "'"), "the seeker is imported with the resume")

        ' The same seeker again without any resume.
        Dim again As New DalreTroService.WDS_TORTEDEX
        ' A new dataset holds the same LOGIN and PASSWD, so the server sees the same seeker again.
        seeker = NewSeeker(again, -1, "")
        seeker.PASSWD = "3" : seeker.LOGIN = m_Mark
        Check.That(TestService.UpdateUchetModRes(again, False, sError) IsNot Nothing, "the import of the seeker alone is done")
        Check.Equal("1", Scalar("SELECT COUNT(*) FROM modresreg WHERE FAM = '" & m_Mark & "'"), "and stores no second seeker")
    End Sub

    ''' <summary>
    ''' The date is written with commas while the format expects dots, so STR_TO_DATE yields NULL.
    ''' Comparing date_add with NULL matches no row, so the count is 0.
    ''' </summary>
    <Test()> Public Sub ReturnScalarAnswersAStatementTheServerWarnsAbout()
        ' A date STR_TO_DATE cannot read (warning 1411), as a search's date condition may give it.
        Dim sql As String = "SELECT COUNT(*) FROM kadrvac WHERE date_add = STR_TO_DATE('15,12,2026', '%d.%m.%Y')"
        ' The same "0" is expected through the proxy and from TestService itself. The warning must
        ' not turn into a failed answer on either path.
        Check.Equal("0", Scalar(sql), "the service answers with the count")
        Check.Equal("0", TestService.ReturnScalar(sql), "and so does its server side called directly")
    End Sub

End Class
