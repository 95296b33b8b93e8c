Imports System.IO
Imports cspModCommon.modCommon
Imports cspModComSpread.modComSpread
Imports cspVarSetup
Imports FarPoint.Win.Spread

' The reports, notices and the token application, against the agency stand-in that tests/run.sh starts.
Public Class ReportTests
    Inherits WindowTests

    ''' <summary>
    ''' Every report test stores a known token pair for business 1, so each request carries
    ''' certKeyVl and certPswdVl from the settings.
    ''' </summary>
    Public Sub New()
        SetToken("TEST-TOKEN", "TEST-KEY")
    End Sub

    ' Clicks the row's button in the new list, as the grid does.
    Private Shared Sub ClickRow(frm As frmInfectList, chart As String, column As String)
        ' The active cell and the event arguments point at the same cell, the row's button in the
        ' named column.
        Dim sh = frm.sprNewList.Sheets(0)
        sh.ActiveRowIndex = RegisterTests.RowOf(sh, chart)
        sh.ActiveColumnIndex = sh.Columns(column).Index
        Ui.Invoke(frm, "sprNewList_ButtonClicked", frm.sprNewList, New EditorNotifyEventArgs(sh.ActiveRowIndex, sh.ActiveColumnIndex))
    End Sub

    Private Shared Function TodaysLog() As String
        ' Each request is written to a daily log file named with today's date, and the helpers
        ' below read it.
        Return File.ReadAllText($"C:\talneTro\bin\InfectLogFile_{Now:yyyyMMdd}.txt")
    End Function

    Private Shared Function LastRequest() As String
        ' Lines are split on LF, and the last one holding "Request :" is taken. An assertion
        ' therefore checks only the most recent request made before it.
        Return TodaysLog().Split({vbLf}, StringSplitOptions.None).Last(Function(l) l.Contains("Request :"))
    End Function

    <Fact> Public Sub OccurrenceReportIsFiledAndTheRowShowsDone()
        ' The patient row supplies the name shown in txtPtntName. Sending marks il_check1 and
        ' turns the row's button to 완료.
        AddPatient("T-OCC")
        Dim auto = AddEntry("T-OCC")
        Dim frm = RegisterTests.ShowList()
        Dim name As String = ""
        Ui.Script(Sub(f)
                      name = Find(Of Control)(f, "txtPtntName").Text
                      Click("btnSend")(f)
                  End Sub)
        ClickRow(frm, "T-OCC", "발생신고")
        Ui.Finish()
        Assert.Equal("홍길동", name)
        Assert.Equal("1", Db.Value("SELECT il_check1 FROM infectlist WHERE il_auto = @p0", auto))
        Assert.Equal("완료", DirectCast(CellX(frm.sprNewList.Sheets(0), RegisterTests.RowOf(frm.sprNewList.Sheets(0), "T-OCC"), "발생신고").CellType, CellType.ButtonCellType).Text)

        ' The same entry again is refused before anything is sent.
        Ui.Script(Answer())
        ' Only one answer is queued because the refusal comes before any report form opens.
        ClickRow(frm, "T-OCC", "발생신고")
        Ui.Finish()
        Assert.Contains("신고가 완료된 데이터입니다", Messages(0))
    End Sub

    <Fact> Public Sub RejectedReportListsTheServersMessagesAndReopensTheForm()
        ' Two charts share one identity number. The first report is accepted, and the second
        ' report of the same number is rejected by the agency server.
        Dim jumin = NewJumin()
        AddPatient("T-DUP1", jumin)
        AddPatient("T-DUP2", jumin)
        AddEntry("T-DUP1")
        Dim auto = AddEntry("T-DUP2")
        Dim frm = RegisterTests.ShowList()
        Ui.Script(Click("btnSend"))
        ClickRow(frm, "T-DUP1", "발생신고")
        Ui.Finish()
        Dim errors As New List(Of String)
        Dim reopened As Boolean
        Dim onset As Date
        ' The steps come in order: the report form with the onset set two days back, then the
        ' error list whose rows are collected before btnReInput, then the reopened report form.
        Ui.Script(Sub(f)
                      DirectCast(f, frmAddReport).dtpBalYmd.Value = Today.AddDays(-2)
                      Click("btnSend")(f)
                  End Sub,
                  Sub(f)
                      Dim sh = DirectCast(f, frmErrorMsg).sprList.Sheets(0)
                      errors.AddRange(Enumerable.Range(0, sh.RowCount).Select(Function(i) CStr(sh.Cells(i, 0).Value)))
                      Click("btnReInput")(f)
                  End Sub,
                  Sub(f)
                      reopened = TypeOf f Is frmAddReport
                      onset = DirectCast(f, frmAddReport).dtpBalYmd.Value.Date
                      Click("btnExit")(f)
                  End Sub)
        ClickRow(frm, "T-DUP2", "발생신고")
        Ui.Finish()
        Assert.NotEmpty(errors)
        Assert.True(reopened)
        ' The reopened form keeps the onset entered before the rejection, and the rejected entry
        ' stays unmarked.
        Assert.Equal(Today.AddDays(-2), onset)
        Assert.Equal("0", Db.Value("SELECT il_check1 FROM infectlist WHERE il_auto = @p0", auto))
    End Sub

    <Fact> Public Sub ForeignPatientWithoutANumberTakesTheStoredPassport()
        ' The foreign flag is "1", and the passport is stored encrypted in wj_etc22. The nation
        ' choice window appears first and its first row is picked; then the report form shows the
        ' stored passport.
        AddPatient("T-FRGN", "8001015000000", "1", "M1234567")
        AddEntry("T-FRGN")
        Dim frm = RegisterTests.ShowList()
        Dim passport As String = ""
        Ui.Script(Sub(f) Ui.Invoke(f, "sprNation_CellDoubleClick", DirectCast(f, frmNationChoice).sprNation, New CellClickEventArgs(0, 0, MouseButtons.Left, False)),
                  Sub(f)
                      passport = DirectCast(f, frmAddReport).txtPassPort.Text
                      Click("btnExit")(f)
                  End Sub)
        ClickRow(frm, "T-FRGN", "발생신고")
        Ui.Finish()
        Assert.Equal("M1234567", passport)
    End Sub

    Private Shared Function OccurrenceForm() As frmAddReport
        ' Builds the form directly from a full occurrence model, apart from the register. Gubun
        ' "0" is used for occurrence forms here and "1" for the pathogen form below. Each call
        ' takes a fresh identity number.
        Return New frmAddReport With {.Gubun = "0", .OCC = New InfectModel.Occurrence With {
            .ptntNm = "홍길동", .idntUnknwnYn = "N", .ptntTelno = "010-1234-5678", .ptntFrgnrYn = "N", .ptntRrnoYn = "Y",
            .ptntRrno = NewJumin(), .ptntDthCd = "10", .icdCd = "NA0003", .ptntClsfCd = "01", .dgnsYmd = Now.ToString("yyyyMMdd"),
            .onstYmd = Now.ToString("yyyyMMdd"), .dbtSmptmCd = "01", .dgnsInspExctnCd = "01"}}
    End Function

    <Fact> Public Sub DeathNeedsCauseAndDate()
        Dim frm = OccurrenceForm()
        ' Marking death without a cause or date makes btnSend warn. The form stays open for the
        ' Again step to exit, and Cancel is then True.
        Ui.Script(Sub(f)
                      frm.chkLive.Checked = False
                      frm.chkDeath.Checked = True
                      Click("btnSend")(f)
                  End Sub, Answer(), Again(Click("btnExit")))
        frm.ShowDialog()
        Ui.Finish()
        Assert.Contains("직접사인과 사망일", Messages(0))
        Assert.True(frm.Cancel)
    End Sub

    <Fact> Public Sub NationChoiceListsSearchesAndReturnsTheCode()
        Dim frm = OccurrenceForm()
        Dim listed As Integer
        Ui.Script(Sub(f)
                      ' Checking the foreign box lets the nation search open. Unfiltered, the list
                      ' has at least ten rows. Searching narrows it, and double-clicking the first
                      ' row writes its code into txtNationCode.
                      frm.chkFrgnY.Checked = True
                      Click("btnNationSearch")(f)
                  End Sub,
                  Sub(f)
                      Dim nation = DirectCast(f, frmNationChoice)
                      listed = nation.sprNation.Sheets(0).RowCount
                      nation.txtSearch.Text = "베트"
                      nation.btnSearch.PerformClick()
                      Ui.Invoke(nation, "sprNation_CellDoubleClick", nation.sprNation, New CellClickEventArgs(0, 0, MouseButtons.Left, False))
                  End Sub,
                  Again(Click("btnExit")))
        frm.ShowDialog()
        Ui.Finish()
        Assert.True(listed >= 10)
        Assert.Equal("VN", frm.txtNationCode.Text)
    End Sub

    <Fact> Public Sub AddressSearchFillsZipAndAddress()
        Dim frm = OccurrenceForm()
        ' The first search picks a row. The Again step opens the search a second time and exits it
        ' without a pick, so the values from the first pick survive. Then the form exits.
        Ui.Script(Click("btnAddressSearch"),
                  Sub(f)
                      Dim search = DirectCast(f, frmAddressSearch)
                      search.txtSearch.Text = "세종대로"
                      search.btnSearch.PerformClick()
                      Ui.Invoke(search, "sprAddress_CellDoubleClick", search.sprAddress, New CellClickEventArgs(0, 0, MouseButtons.Left, False))
                  End Sub,
                  Again(Click("btnAddressSearch")), Click("btnExit"),
                  Again(Click("btnExit")))
        frm.ShowDialog()
        Ui.Finish()
        Assert.Equal("04524", frm.txtPost.Text)
        Assert.Equal("서울특별시 중구 세종대로 110", frm.txtAddress.Text)
        Assert.Equal(Color.White, frm.txtPost.BackColor)
    End Sub

    <Fact> Public Sub PathogenReportIsFiledWithCodesFromTheSearch()
        AddPatient("T-PTG")
        Dim auto = AddEntry("T-PTG")
        Dim frm = RegisterTests.ShowList()
        ' pick finds the row whose 코드 column holds the code and calls that grid's double-click
        ' handler for it. The tabs at indexes 0, 1 and 2 hold the pathogen, test-method and
        ' specimen grids.
        Dim pick = Sub(search As frmPtgSearch, grid As FpSpread, handler As String, code As String)
                       Dim sh = grid.Sheets(0)
                       Dim r = Enumerable.Range(0, sh.RowCount).First(Function(i) CellX(sh, i, "코드").Value & "" = code)
                       Ui.Invoke(search, handler, grid, New CellClickEventArgs(r, 0, MouseButtons.Left, False))
                   End Sub
        Ui.Script(Click("btnPtgSearch"),
                  Sub(f)
                      Dim search = DirectCast(f, frmPtgSearch)
                      pick(search, search.sprPtg, "sprPtg_CellDoubleClick", "NA000301")
                      search.xTab.SelectedTabPageIndex = 1
                      pick(search, search.sprExm, "sprExm_CellDoubleClick", "0201")
                      search.xTab.SelectedTabPageIndex = 2
                      pick(search, search.sprSpc, "sprSpc_CellDoubleClick", "0101")
                      search.btnSend.PerformClick()
                  End Sub,
                  Again(Sub(f)
                            ' A name with "&" and spaces checks the encoding in the request: "+"
                            ' for each space and %26 for "&".
                            DirectCast(f, frmAddReport).txtPtgDocNm.Text = "Kim & Lee"
                            Click("btnSend")(f)
                        End Sub))
        ' YoungsuPrtProg is a shared setting changed for this request. LoadSettings afterwards
        ' reads it back from the database for later tests.
        WSREC.YoungsuPrtProg = ""
        ClickRow(frm, "T-PTG", "병원체신고")
        Ui.Finish()
        Program.LoadSettings()
        Assert.Equal("1", Db.Value("SELECT il_check2 FROM infectlist WHERE il_auto = @p0", auto))
        Assert.Contains("&crltnYn=1&", LastRequest())
        ' The patient name is logged as ****.
        Assert.Contains("&instfrfrPicNm=Kim+%26+Lee&ptntNm=****&", LastRequest())
    End Sub

    <Fact> Public Sub PtgSearchAsksForMissingCodesAndOtherNames()
        ' pCode is set to the entry's disease code. Sending with nothing chosen warns about the
        ' pathogen code. With exam code "09" and no other name, the second warning asks for 검사법
        ' 기타명. CancelBool is True after exit.
        Dim search As New frmPtgSearch With {.pCode = "NA0003"}
        Ui.Script(Click("btnSend"), Answer(),
                  Again(Sub(f)
                            search.txtPtgCode.Text = "NA000301"
                            search.txtExmCode.Text = "09"
                            search.txtSpcCode.Text = "0101"
                            search.btnSend.PerformClick()
                        End Sub), Answer(),
                  Again(Click("btnExit")))
        search.ShowDialog()
        Ui.Finish()
        Assert.Contains("병원체코드를 선택하세요", Messages(0))
        Assert.Contains("검사법 기타명", Messages(1))
        Assert.True(search.CancelBool)
    End Sub

    <Fact> Public Sub PathogenReportNeedsTheBirthDate()
        ' A birth date of "18000000" is refused with the birth-date warning.
        Dim frm As New frmAddReport With {.Gubun = "1", .PTG = New InfectModel.Pathogen With {.ptntNm = "홍길동", .ptntBrthYmd = "18000000"}}
        Ui.Script(Click("btnSend"), Answer(), Again(Click("btnExit")))
        frm.ShowDialog()
        Ui.Finish()
        Assert.Contains("생년월일을 입력하세요", Messages(0))
    End Sub

    <Fact> Public Sub NoticesAreStoredOnceAndShown()
        ' After the table is dropped, the count query still succeeds once the notices are fetched.
        ' Two clicks still leave the grid's row count equal to the stored count.
        Exec("DROP TABLE IF EXISTS infectnotice")
        AddEntry("T-NOTICE")
        Dim frm = RegisterTests.ShowList()
        frm.btnNotice.PerformClick()
        frm.btnNotice.PerformClick()
        Dim stored = CInt(Db.Value("SELECT COUNT(*) FROM infectnotice"))
        Assert.True(stored > 0)
        Dim notice = Application.OpenForms.OfType(Of frmInfectNotice).Last()
        Dim sh = notice.sprNotice.Sheets(0)
        Assert.Equal(stored, sh.RowCount)
        ' Clicking a row shows its text and sets in_readyn to "Y" for the in_id in column 0.
        Ui.Invoke(notice, "sprNotice_CellClick", notice.sprNotice, New CellClickEventArgs(0, 1, MouseButtons.Left, False))
        Assert.NotEqual("", notice.txtMsg.Text)
        Assert.Equal("Y", Db.Value("SELECT in_readyn FROM infectnotice WHERE in_id = @p0", sh.Cells(0, 0).Value))
    End Sub

    <Fact> Public Sub TokenApplicationIsSentAndARefusalShowsTheMessage()
        Dim mng As New clsInfectManagement
        ' Part "1" is refused. With an Id and Part "9", the filled form is applied; the first
        ' application completes and closes the form. The same data applied again is refused
        ' through frmErrorMsg with the re-input button hidden.
        Ui.Script(Answer())
        mng.TokenApplyLoad(New clsVarSetup.userRecord With {.Part = "1"})
        Ui.Finish()
        Assert.Contains("관리자만", Messages(0))

        Dim apply = Sub()
                        mng.TokenApplyLoad(New clsVarSetup.userRecord With {.Id = "admin", .Part = "9"})
                        Dim f = Application.OpenForms.OfType(Of frmTokenApply).Last()
                        f.txtYoyangNum.Text = "87654321"
                        f.txtApplicant.Text = "홍길동"
                        f.txtHospital.Text = "의원"
                        f.txtPhone.Text = "02-123-4567"
                        f.txtEmail.Text = "doc@clinic.kr"
                        f.btnApply.PerformClick()
                    End Sub
        Ui.Script(Answer())
        apply()
        Ui.Finish()
        Assert.Contains("신청이 완료되었습니다", Messages(0))
        Assert.Empty(Application.OpenForms.OfType(Of frmTokenApply))

        Dim reInput As Boolean = True
        Dim refusal As String = ""
        Ui.Script(Sub(f)
                      Dim err = DirectCast(f, frmErrorMsg)
                      reInput = err.btnReInput.Visible
                      refusal = err.sprList.Sheets(0).Cells(0, 0).Value & ""
                      Click("btnExit")(f)
                  End Sub)
        apply()
        Ui.Finish()
        Assert.False(reInput)
        Assert.NotEqual("", refusal)
    End Sub

    <Fact> Public Sub TokenSiteIsOnlyForTheAdministrator()
        ' Part is changed on the open window's user record. The same button then asks a Yes/No
        ' question about the agency site instead of refusing.
        Dim frm = RegisterTests.ShowList("1")
        Ui.Script(Answer())
        frm.btnTokenApply.PerformClick()
        Ui.Finish()
        Assert.Contains("관리자만", Messages(0))
        frm.tUsrR.Part = "9"
        Ui.Script(Answer(DialogResult.Yes))
        frm.btnTokenApply.PerformClick()
        Ui.Finish()
        Assert.Contains("질병관리청 사이트", Messages(0))
    End Sub

    Private Shared Function Occurrence(death As String) As InfectModel.Occurrence
        ' The cause "폐렴 & 패혈증" holds "&" and spaces, so its encoded form in the request can be
        ' checked against UrlEncode.
        Return New InfectModel.Occurrence With {.ptntNm = "김환자", .ptntTelno = "010-1111-2222", .idntUnknwnYn = "N", .ptntFrgnrYn = "N",
            .ptntRrnoYn = "Y", .ptntRrno = NewJumin(), .ptntDthCd = death, .csdth1Cn = "폐렴 & 패혈증", .dthYmd = Now.ToString("yyyyMMdd"),
            .icdCd = "NA0012", .ptntClsfCd = "01", .dgnsYmd = Now.ToString("yyyyMMdd"), .onstYmd = Now.ToString("yyyyMMdd"),
            .dbtSmptmCd = "01", .dgnsInspExctnCd = "01", .invrYn = "N", .dclrInstId = "12345678", .dclrInstDgnsDrNm = "김의사"}
    End Function

    <Fact> Public Sub RequestCarriesCrltnYnAndDeathFieldsAndTheLogMasksTheToken()
        Dim report As New clsAutoInfectListReport
        Dim reInput As Boolean
        ' The two calls differ in YoungsuPrtProg and in the death code, "10" then "20". Their
        ' requests carry crltnYn 0 and 1, and only the second carries csdth1Cn.
        WSREC.YoungsuPrtProg = "1,1,12345678"
        Assert.True(report.OccurrenceReport("1", Occurrence("10"), reInput))
        Dim survivor = LastRequest()
        WSREC.YoungsuPrtProg = "1"
        Assert.True(report.OccurrenceReport("1", Occurrence("20"), reInput))
        Program.LoadSettings()
        Dim death = LastRequest()
        Assert.Contains("&crltnYn=0&", survivor)
        Assert.Contains("&crltnYn=1&", death)
        Assert.DoesNotContain("csdth1Cn", survivor)
        Assert.Contains("&csdth1Cn=" & modInfectManagement.UrlEncode("폐렴 & 패혈증", Text.Encoding.UTF8) & "&dthYmd=", death)
        ' Token, key, name, phone and identity numbers appear only as **** in the log, and the raw
        ' token never does.
        Assert.Contains("&certKeyVl=****&certPswdVl=****", death)
        Assert.Contains("&ptntNm=****&idntUnknwnYn=N&ptntTelno=****&", death)
        Assert.Contains("&ptntRrno=****&ptntPno=****&", death)
        Assert.DoesNotContain("TEST-TOKEN", death)
    End Sub

    <Fact> Public Sub UnreachableServerIsToldAndNothingIsMarked()
        ' The base URL redirects the request to loopback port 9. There the report returns False
        ' with the server-not-open message, and nothing is marked. Finally restores the variable
        ' so later tests reach the agency server again.
        Dim saved = Environment.GetEnvironmentVariable("WINHTTP_BASE_URL")
        Environment.SetEnvironmentVariable("WINHTTP_BASE_URL", "http://127.0.0.1:9")
        Try
            Ui.Script(Answer())
            Assert.False(New clsAutoInfectListReport().OccurrenceReport("1", Occurrence("10"), False))
            Ui.Finish()
            Assert.Contains("서버가 오픈되지 않았습니다", Messages(0))
        Finally
            Environment.SetEnvironmentVariable("WINHTTP_BASE_URL", saved)
        End Try
    End Sub
End Class
