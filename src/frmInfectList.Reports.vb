' Builds and submits infectious-disease occurrence and pathogen reports for rows of the new-list
' grid, and handles the form's grid, token, notice and delete controls. A button click in the
' grid's occurrence or pathogen column loads the row into the form-level oilR, refuses rows whose
' check flag is already "1", and calls infectOccReport or infectPtgReport. The occurrence path
' first gathers patient identity through ptntInjukData, which may prompt the user and can abort
' through its unfinished flag. Both paths then loop through frmAddReport and
' _clsAutoInfectListReport until submission succeeds, is cancelled, or fails without a retry
' request. On success responseUpdateNew sets the row's check column and NewListLoad refreshes the
' grid, so the same report is refused on the next click.
Imports System.Diagnostics.Eventing
Imports ConvenientLib
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevExpress.Utils.Helpers
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports System.Data.OleDb
Imports cspModCommon
Imports cspModCommon.modCommon
Imports cspModCommon.WritingData
Imports cspModCommon.ChartData
Imports cspModComSpread
Imports cspModComSpread.modComSpread
Imports cspVarSetup.clsVarSetup
Imports cspModCommon.WjModel
Imports cspCalculateStructure
Imports Newtonsoft.Json
Imports garmeTro.modInfectManagement


Partial Public Class frmInfectList
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Assembles the patient part of an occurrence record from the chart's stored data, prompting
    ''' for phone, passport, gender and nation where the data lacks them. When the user leaves a
    ''' required passport or gender prompt empty, it returns Nothing with unfinished = True;
    ''' otherwise unfinished is set to False at the end. Callers must check unfinished before using
    ''' the result.
    ''' </summary>
    Private Function ptntInjukData(srcChart As String, ByRef unfinished As Boolean) As InfectModel.Occurrence
        Dim ptntRs As New InfectModel.Occurrence
        Dim m As New cspModCommon.WjModel
        ' The Decryptsql results are placed into the select list passed to GetModel; the mapped
        ' values are read later as m.etc22 and m.jumin.
        Dim idntChartKey As String = modCommon.Decryptsql("wj_etc22", "wj_etc22")
        Dim idntjuminKey As String = modCommon.Decryptsql("wj_jumin", "wj_jumin")
        m = cspModCommon.WjData.GetModel(srcChart, $"wj_chart, wj_suname, wj_tel, wj_post, wj_hptel, wj_email, wj_wekuk, wj_sex, wj_juso, wj_birthday, {idntChartKey}, wj_enctype, {idntjuminKey}")
        ptntRs.ptntNm = m.suname
        ' Prefers the mobile number, then the landline, and asks the user only when both are
        ' empty.
        If m.hptel <> "" Then
            ptntRs.ptntTelno = m.hptel
        Else
            ptntRs.ptntTelno = m.tel
        End If
        If ptntRs.ptntTelno = "" Then
            ptntRs.ptntTelno = InputBox("환자 전화번호를 입력하세요" & vbCrLf & vbCrLf & "(필수 입력값입니다)", "전화번호 입력")
        End If
        ' Keeps only digits, then reinserts hyphens by prefix and length. For example,
        ' "01012345678" (11 digits) becomes "010-1234-5678" and "0101234567" becomes
        ' "010-123-4567". "0212345678" (10 digits) becomes "02-1234-5678" and "021234567" becomes
        ' "02-123-4567". Any other prefix uses the same 3-digit first part as the 01 case.
        ptntRs.ptntTelno = RemoveNonNumericChar(ptntRs.ptntTelno)
        If Mid(ptntRs.ptntTelno, 1, 2) = "01" Then
            Dim hyphenTel As String
            If Len(ptntRs.ptntTelno) >= 11 Then
                hyphenTel = Strings.Left(ptntRs.ptntTelno, 3) & "-" & Mid(ptntRs.ptntTelno, 4, 4) & "-" & Mid(ptntRs.ptntTelno, 8)
            Else
                hyphenTel = Strings.Left(ptntRs.ptntTelno, 3) & "-" & Mid(ptntRs.ptntTelno, 4, 3) & "-" & Mid(ptntRs.ptntTelno, 7)
            End If
            ptntRs.ptntTelno = hyphenTel
        Else
            If Mid(ptntRs.ptntTelno, 1, 2) = "02" Then
                Dim hyphenTel As String
                If Len(ptntRs.ptntTelno) >= 10 Then
                    hyphenTel = Strings.Left(ptntRs.ptntTelno, 2) & "-" & Mid(ptntRs.ptntTelno, 3, 4) & "-" & Mid(ptntRs.ptntTelno, 7)
                Else
                    hyphenTel = Strings.Left(ptntRs.ptntTelno, 2) & "-" & Mid(ptntRs.ptntTelno, 3, 3) & "-" & Mid(ptntRs.ptntTelno, 6)
                End If
                ptntRs.ptntTelno = hyphenTel
            Else
                Dim hyphenTel As String
                If Len(ptntRs.ptntTelno) >= 11 Then
                    hyphenTel = Strings.Left(ptntRs.ptntTelno, 3) & "-" & Mid(ptntRs.ptntTelno, 4, 4) & "-" & Mid(ptntRs.ptntTelno, 8)
                Else
                    hyphenTel = Strings.Left(ptntRs.ptntTelno, 3) & "-" & Mid(ptntRs.ptntTelno, 4, 3) & "-" & Mid(ptntRs.ptntTelno, 7)
                End If
                ptntRs.ptntTelno = hyphenTel
            End If
        End If
        ptntRs.ptntRrno = m.jumin
        ' A resident number whose last six characters are "000000" marks identity as unknown and
        ' is replaced by thirteen zeros. In that case the number is never empty, so the non-empty
        ' branch below is taken.
        If Strings.Right(ptntRs.ptntRrno, 6) = "000000" Then
            ptntRs.idntUnknwnYn = "Y"
        Else
            ptntRs.idntUnknwnYn = "N"
        End If
        If ptntRs.idntUnknwnYn = "Y" Then
            ptntRs.ptntRrno = "0000000000000" '(주민번호 값이 없으면 유일한 값 '0000000000000' 을 입력)
        End If
        If ptntRs.ptntRrno <> "" Then
            ptntRs.ptntRrnoYn = "Y"
            Dim sexCheck As String = Mid(ptntRs.ptntRrno, 7, 1)
            ' A seventh character from 5 to 8, or wekuk "1", marks the patient as foreign.
            If {"5", "6", "7", "8"}.Contains(sexCheck) Or m.wekuk = "1" Then
                ptntRs.ptntFrgnrYn = "Y"
                ' A non-empty etc22 is the passport number: it stands in for an unknown number and
                ' clears the unknown flag, so the passport prompt appears only when etc22 is empty
                ' and identity is unknown.
                If m.etc22 <> "" Then
                    If ptntRs.idntUnknwnYn = "Y" Then ptntRs.ptntPno = m.etc22
                    ptntRs.idntUnknwnYn = "N"
                End If
                If m.etc22 = "" And ptntRs.idntUnknwnYn = "Y" Then
                    ptntRs.ptntPno = InputBox("여권번호를 입력하세요" & vbCrLf & vbCrLf & "(외국인 환자인 경우 등록번호가 없으면" & vbCrLf & "여권번호 입력이 필수 입니다)", "여권번호 입력")
                    If ptntRs.ptntPno = "" Then
                        modCommon.Msg("외국인 환자인 경우 등록번호가 없으면 여권번호 입력이 필수 입니다!!")
                        '생성여부
                        unfinished = True
                        Return Nothing
                    End If
                End If
            Else
                ptntRs.ptntFrgnrYn = "N"
            End If
        Else
            ' With no resident number, a foreign patient needs a passport number, taken from etc22
            ' or asked for; a blank answer aborts.
            ptntRs.ptntRrnoYn = "N"
            If m.wekuk = "1" Then
                ptntRs.ptntFrgnrYn = "Y"
                If m.etc22 <> "" Then
                    ptntRs.ptntPno = m.etc22
                Else
                    ptntRs.ptntPno = InputBox("여권번호를 입력하세요" & vbCrLf & vbCrLf & "(외국인 환자인 경우 등록번호가 없으면" & vbCrLf & "여권번호 입력이 필수 입니다)", "여권번호 입력")
                    If ptntRs.ptntPno = "" Then
                        modCommon.Msg("외국인 환자인 경우 등록번호가 없으면 여권번호 입력이 필수 입니다!!")
                        '생성여부
                        unfinished = True
                        Return Nothing
                    End If
                End If
            Else
                ptntRs.ptntFrgnrYn = "N"
            End If

        End If

        ' Gender is filled here only when identity is unknown. M maps to "01" and F to "02".
        ' Otherwise the user is asked until answering 1 or 2, and an empty answer aborts; InputBox
        ' also returns empty on Cancel.
        If ptntRs.idntUnknwnYn = "Y" Then
            If m.sex = "M" Then
                ptntRs.ptntGndrCd = "01"
            ElseIf m.sex = "F" Then
                ptntRs.ptntGndrCd = "02"
            Else
                Do
                    Dim sx = InputBox("환자 성별을 입력하세요(1 혹은 2로만 입력)" & vbCrLf & vbCrLf & "1 -> 남자 /  2 -> 여자", "성별 입력")
                    If sx = "1" Then
                        ptntRs.ptntGndrCd = "01"
                        Exit Do
                    End If
                    If sx = "2" Then
                        ptntRs.ptntGndrCd = "02"
                        Exit Do
                    End If
                    If sx = "" Then
                        '생성여부
                        unfinished = True
                        Return Nothing
                    End If
                    modCommon.Msg("잘못입력하셨습니다. 1 혹은 2로만 입력해주세요!!")
                Loop
            End If
        End If

        ' Foreign patients pick a nation in a modal dialog. An empty code only shows a message,
        ' and the record is still returned.
        If ptntRs.ptntFrgnrYn = "Y" Then
            Dim natFrm As New frmNationChoice
            natFrm.ShowDialog()
            ptntRs.ptntNtnCd = natFrm.Codes
            If ptntRs.ptntNtnCd = "" Then
                modCommon.Msg("국가코드 입력은 필수입니다.")
            End If
        End If

        ' Reads up to the first three characters of AgeCalculate's result, computed from today's
        ' date and the birthday, as a number. A birthday ending in "00" clears the age.
        ptntRs.ptntAgeVl = Val(Strings.Left(AgeCalculate(Format(Date.Now, "yyyyMMdd"), m.birthday), 3))
        If Strings.Right(m.birthday, 2) = "00" Then
            ptntRs.ptntAgeVl = ""
        End If

        '우편번호
        ptntRs.ptntRnZip = m.post
        '주소
        ptntRs.ptntRnAddr = m.juso
        ' Residence is flagged indistinct only when identity is unknown and no address is stored.
        If ptntRs.idntUnknwnYn = "Y" And ptntRs.ptntRnAddr = "" Then
            ptntRs.rsdncIndstnctYn = "Y"
        Else
            ptntRs.rsdncIndstnctYn = "N"
        End If
        '생성여부
        unfinished = False

        Return ptntRs
    End Function

    ''' <summary>
    ''' Runs the occurrence report for one list row. It collects patient data, fills fixed report
    ''' values, lets the user edit and submit the record in frmAddReport, and then records success
    ''' on the row.
    ''' </summary>
    Private Sub infectOccReport(oilR As modInfectManagement.infectListRecord)
        Dim unfinished As Boolean '생성여부
        Dim ptntRs As New InfectModel.Occurrence
        ptntRs = ptntInjukData(oilR.Chart, unfinished)
        ' unfinished is True only when ptntInjukData aborted on an empty required prompt.
        If unfinished = True Then
            Return
        End If

        ' The certificate key and password come from the setup record for the row's Saup.
        ptntRs.certKeyVl = cspModCommon.modCommon.WKSREC(oilR.Saup).kSetup31
        ptntRs.certPswdVl = cspModCommon.modCommon.WKSREC(oilR.Saup).kSetup32
        '사망여부
        ptntRs.ptntDthCd = "10"
        '감염병코드
        ptntRs.icdCd = oilR.infectCode
        '환자구분코드(기본값: 01)
        ptntRs.ptntClsfCd = "01"
        '진단일(양식: 'YYYYMMDD')  
        ptntRs.dgnsYmd = Format(Val(oilR.Ymd), "00000000")
        '신고구분코드
        ptntRs.dbtSmptmCd = "01"
        '발생일시(양식: 'YYYYMMDD') 
        ptntRs.onstYmd = Format(Val(oilR.Ymd), "00000000")
        '진단구분코드
        ptntRs.dgnsInspExctnCd = "01"
        '사체해부(검안)여부(기본값: N) 
        ptntRs.invrYn = "N"
        '진단의사softwareID
        ptntRs.dclrInstId = oilR.Yoyangkiho
        '진단의사명
        ptntRs.dclrInstDgnsDrNm = oilR.docName


        ' Each pass shows the dialog with the record from the previous pass, so edits survive a
        ' retry. Cancel leaves the row unmarked.
        Do
            Dim reportForm As New frmAddReport()
            reportForm.OCC = ptntRs
            reportForm.OccAuto = oilR.Auto
            reportForm.Gubun = "0"
            reportForm.ShowDialog()
            reportForm.Dispose()
            If reportForm.Cancel = True Then Exit Sub
            ' The edited record replaces ptntRs before submission, so the death code checked after
            ' the loop reflects what the user chose in the dialog.
            ptntRs = reportForm.OCC
            reportForm = Nothing

            Dim reInput As Boolean = False
            Dim result = _clsAutoInfectListReport.OccurrenceReport(oilR.Saup, ptntRs, reInput)

            If result = False Then
                ' When the report fails but reInput is True, the loop repeats without a
                ' message. Any other failure ends with no flag set.
                If reInput Then
                Else
                    modCommon.Msg("발생신고를 실패하였습니다.")
                    Exit Sub
                End If
            Else
                Exit Do
            End If
        Loop

        ' Setting il_check1 makes ButtonClicked refuse this row's occurrence report from now on.
        responseUpdateNew("11", oilR.Auto)
        '사망시처리
        If ptntRs.ptntDthCd = "20" Then
            ' The death code defaults to "10" above. Only when the dialog changed it to "20" are
            ' the cause and death date written to the row.
            UpdateDeathData(oilR.Auto, ptntRs.csdth1Cn, ptntRs.dthYmd)
        End If

        NewListLoad()
    End Sub

    ''' <summary>
    ''' Builds the pathogen report directly from the row, without prompts. Any sex other than M is
    ''' sent as "02".
    ''' </summary>
    Private Sub infectPtgReport(oilR As modInfectManagement.infectListRecord)
        Dim ptgRs As New InfectModel.Pathogen
        '기관코드
        ptgRs.certKeyVl = cspModCommon.modCommon.WKSREC(oilR.Saup).kSetup31
        '기관비번
        ptgRs.certPswdVl = cspModCommon.modCommon.WKSREC(oilR.Saup).kSetup32
        '의사기호
        ptgRs.instfrfrId = oilR.Yoyangkiho
        '의사명
        ptgRs.instfrfrPicNm = oilR.docName
        '환자명
        ptgRs.ptntNm = oilR.Suname
        '생년월일
        ptgRs.ptntBrthYmd = oilR.birthDay
        '성별코드
        ptgRs.ptntGndrCd = If(oilR.Sex = "M", "01", "02")
        '환자등록번호
        ptgRs.ptntRgstno = oilR.Chart
        '진료과명
        ptgRs.clncDeptNm = oilR.Jinchal
        '감염병코드
        ptgRs.infectCode = oilR.infectCode
        ' The specimen, test, pathogen and date fields start empty and are filled by the user in
        ' frmAddReport.
        ptgRs.spcmnCdListNm = ""
        '검체기타명
        ptgRs.spcmnEtcNm = ""
        '검사종류코드목록
        ptgRs.exmntnCdListNm = ""
        '세부검사종류코드목록
        ptgRs.dtlExmntnCdListNm = ""
        '검사기타명
        ptgRs.exmntnEtcNm = ""
        '확진병원체코드
        ptgRs.pthgnCd = ""
        '의뢰일(양식: 'YYYYMMDD') 
        ptgRs.rqstYmd = ""
        '진단일(양식: 'YYYYMMDD')
        ptgRs.dgnsTmd = ""
        '신고의료기관기관기호
        ptgRs.inisCd = oilR.Yoyangkiho
        '신고 의료기관 의사명 
        ptgRs.inisPicNm = oilR.docName

        Do
            Dim reportForm As New frmAddReport()
            reportForm.PTG = ptgRs
            reportForm.Gubun = "1"
            reportForm.ShowDialog()
            reportForm.Dispose()
            If reportForm.Cancel = True Then Exit Sub
            ptgRs = reportForm.PTG
            reportForm = Nothing

            Dim reInput As Boolean = False
            Dim result = _clsAutoInfectListReport.PtgReport(oilR.Saup, ptgRs, reInput)

            ' Same retry rule as the occurrence report, keyed on reInput.
            If result = False Then
                If reInput Then
                Else
                    modCommon.Msg("병원체신고를 실패하였습니다.")
                    Exit Sub
                End If
            Else
                Exit Do
            End If
        Loop
        ' Setting il_check2 makes ButtonClicked refuse this row's pathogen report from now on.
        responseUpdateNew("12", oilR.Auto)
        NewListLoad()
    End Sub

    ''' <summary>
    ''' Sets the check column of the row whose il_auto equals Auto: "11" sets il_check1 and "12"
    ''' sets il_check2. Any other code returns False without touching the database.
    ''' </summary>
    Private Function responseUpdateNew(Gubun As String, Auto As Double) As Boolean
        Dim sqlstring As String
        Select Case Gubun
            Case "11"
                sqlstring = String.Format(" UPDATE infectlist SET
                 il_check1 = '1' 
                 WHERE il_auto = {0} ",
                                                     Auto)
                modCommon.My_EXECUTE(myCon, sqlstring, cspModCommon.modCommon.WSREC.DBDir)
            Case "12"
                sqlstring = String.Format(" UPDATE infectlist SET
                 il_check2 = '1' 
                 WHERE il_auto = {0} ",
                                                     Auto)
                modCommon.My_EXECUTE(myCon, sqlstring, cspModCommon.modCommon.WSREC.DBDir)
            Case Else
                Return False
        End Select
        Return True
    End Function

    Private Sub UpdateDeathData(Auto As Double, CauseTxt As String, Dymd As String)
        Dim sqlstring As String
        ' Doubles backslashes and single quotes so both texts stay inside their quoted SQL
        ' literals.
        CauseTxt = Replace(Replace(CauseTxt, "\", "\\"), "'", "''")
        Dymd = Replace(Replace(Dymd, "\", "\\"), "'", "''")
        sqlstring = String.Format(" UPDATE infectlist SET
             il_etc3 = '{0}',
             il_etc4 = '{1}'
             WHERE il_auto = {2} ",
                 CauseTxt, Dymd, Auto)


        modCommon.My_EXECUTE(myCon, sqlstring, cspModCommon.modCommon.WSREC.DBDir)
    End Sub

    ''' <summary>
    ''' Only users whose Part is "9" may continue; everyone else gets a message. If the user
    ''' confirms, the token request site opens in a browser.
    ''' </summary>
    Private Sub btnTokenApply_Click(sender As Object, e As EventArgs) Handles btnTokenApply.Click
        If tUsrR.Part <> "9" Then
            modCommon.Msg("관리자만 신청할 수 있습니다.")
            Exit Sub
        End If
        If Msg("토큰신청은 질병관리청 사이트에서 직접 받으셔야 합니다. 연결하시겠습니까?", vbYesNo) = vbYes Then
            browserStart("https://eid.kdca.go.kr/")
        End If
    End Sub
    ''' <summary>
    ''' Returns False instead of throwing when the process cannot start, which lets browserStart
    ''' fall back to the next browser.
    ''' </summary>
    Public Function startProcess(ByVal fileName As String, ByVal aguments As String) As Boolean
        Try
            Process.Start(fileName, aguments)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub browserStart(ByVal aguments As String)
        ' AndAlso short-circuits, so the second browser is tried only if the first fails, and the
        ' third only if both fail.
        If startProcess("msedge.exe", aguments) = False _
            AndAlso startProcess("chrome.exe", aguments) = False _
        Then
            startProcess("IExplore.exe", aguments)
        End If
    End Sub

    Private Sub btnNotice_Click(sender As Object, e As EventArgs) Handles btnNotice.Click
        ' Runs the notice check for the Saup of the row last loaded into oilR, then opens the
        ' notice form without blocking.
        _clsAutoInfectListReport.NoticeCheck(oilR.Saup)
        Dim frm As New frmInfectNotice
        frm.Show()
    End Sub

    Private Sub sprNewList_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprNewList.CellClick
        ' Only header clicks act. The left button sorts by that column and the right button opens
        ' the column search.
        If e.ColumnHeader = False Then Exit Sub
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Call modComSpread.SpreadSort(sprNewList, e)
            Case Windows.Forms.MouseButtons.Right
                Call modCommon.SprSearchShow(Me.sprNewList, Me.sprNewList.ActiveSheetIndex, e.Column)
            Case Else
                Exit Sub
        End Select
    End Sub

    Private Sub sprNewList_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles sprNewList.ButtonClicked
        With Me.sprNewList.ActiveSheet
            ' The active column decides which report runs. Each report refuses rows whose matching
            ' check flag is already "1", the flag set by responseUpdateNew after a successful
            ' submission.
            Select Case .ActiveColumnIndex
                Case .Columns("발생신고").Index
                    ' spreadToType loads the active row into the form-level oilR; a False result
                    ' stops the click.
                    If spreadToType(Me.sprNewList, .ActiveRowIndex, oilR) = False Then Exit Sub
                    If oilR.Check1 = "1" Then
                        modCommon.Msg("신고가 완료된 데이터입니다.")
                        Exit Sub
                    End If
                    Call infectOccReport(oilR)
                Case .Columns("병원체신고").Index
                    If spreadToType(Me.sprNewList, .ActiveRowIndex, oilR) = False Then Exit Sub
                    If oilR.Check2 = "1" Then
                        modCommon.Msg("신고가 완료된 데이터입니다.")
                        Exit Sub
                    End If
                    Call infectPtgReport(oilR)
            End Select
        End With
    End Sub

    Private Sub chkOld_CheckedChanged(sender As Object, e As EventArgs) Handles chkOld.CheckedChanged
        ' The old-list tab is visible only while chkOld is checked.
        If chkOld.Checked Then
            sTabA.Visible = True
        Else
            sTabA.Visible = False
        End If

    End Sub

    Private Sub btnTokenReg_Click(sender As Object, e As EventArgs) Handles btnTokenReg.Click
        Dim frm As New frmTokenReg()
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Deletes the active row's record only after the user confirms and completeChk reports that it
    ''' is not complete. Because the confirmation comes first, a completed row still prompts before
    ''' being refused.
    ''' </summary>
    Private Sub 삭제ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 삭제ToolStripMenuItem.Click
        Dim auto As Double
        With sprNewList.Sheets(0)
            auto = CellX(sprNewList.Sheets(0), sprNewList.Sheets(0).ActiveRowIndex, "Auto").Value
            Dim dymd As Object = CellX(sprNewList.Sheets(0), sprNewList.Sheets(0).ActiveRowIndex, "발생일자").Value
            Dim icd10 As Object = CellX(sprNewList.Sheets(0), sprNewList.Sheets(0).ActiveRowIndex, "감염병코드").Value
            If Msg($"발생일자 ({dymd})의 감염병코드({icd10})를 삭제하시겠습니까?", vbYesNo) = vbNo Then Exit Sub
            If InfectListRepository.completeChk(auto) Then
                Msg("신고 완료된 건은 삭제할 수 없습니다.")
                Exit Sub
            End If
            InfectListRepository.DeleteInfect(auto)
            Msg("삭제되었습니다. 상병을 다시 저장해주세요!!")
            NewListLoad()
        End With
    End Sub
End Class
