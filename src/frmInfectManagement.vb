' Builds query strings from the current patient's infectious-disease record and points the
' embedded browser control at remote report, sample, result, list, specimen or info pages, then
' reads the page that loads to record the outcome. A caller sets infectType, and infectListShow
' where it applies, then calls one of the firstSetting entry points. Each entry point sets
' onLoading, fills or refreshes the shared piR record, picks a page by infectType and passes the
' full address to webBrowserCall. When loading finishes, the DocumentCompleted handler ignores the
' first page. For types 11, 12 and 13 it then looks for an XML reply and hands it to
' responseUpdate, which marks the matching infectlist row and closes the form.
Imports cspModCommon

Public Class frmInfectManagement
    ''' <summary>
    ''' Two-character action code, trimmed before every comparison: "11", "12" and "13" select the
    ''' report, sample and result flows, "21" to "43" select specimen pages, and "00" makes the
    ''' DocumentCompleted handler do nothing.
    ''' </summary>
    Public infectType As String
    ''' <summary>
    ''' Patient snapshot shared by all builders. Only firstSetting copies the full record from pilR;
    ''' the list and specimen entry points refresh just OGCR (and Ymd), so other fields keep
    ''' whatever piR already held.
    ''' </summary>
    Dim piR As patientInfoRecord
    ''' <summary>
    ''' When true, types 41 to 43 open list pages instead of entry forms, and for types 11 to 13 the
    ''' first page inspected after loading closes the form instead of being parsed.
    ''' </summary>
    Public infectListShow As Boolean
    ''' <summary>
    ''' Set by each entry point before navigating so the DocumentCompleted handler skips the first
    ''' page that finishes loading; the handler clears it, so only later loads are inspected.
    ''' </summary>
    Private onLoading As Boolean
    ''' <summary>
    ''' Host suffix interpolated into every reporting address below; changing it moves all of them
    ''' at once.
    ''' </summary>
    Public kdca As String = "kdca.go.kr"
    ''' <summary>
    ''' Copies every patient field from pilR into piR, then dispatches on infectType to the report
    ''' (11), sample (12) or result (13) form. Any other type navigates nowhere but still returns
    ''' True.
    ''' </summary>
    Public Function firstSetting() As Boolean
        onLoading = True

        With piR
            ' Mid from position 5 drops the first four characters, e.g. "AB1XKEY  " gives "KEY"
            ' after Trim. The third character of the same setting is read separately as the
            ' duplicate switch.
            .OGCR = Trim(Mid(WSREC.YoungsuPrtProg, 5))
            .Saup = pilR.Saup
            .Weibgu = pilR.Weibgu
            .Chart = pilR.Chart
            .Yuhyung = pilR.Yuhyung
            .Jinchal = pilR.Jinchal
            .Ymd = pilR.Ymd
            .Yoyangkiho = pilR.Yoyangkiho
            .doctorName = pilR.docName
            .doctorMeonheo = pilR.docMeonheo
            .infectGubun = pilR.infectGubun
            .infectCode = pilR.infectCode
            .infectName = pilR.infectName
            .Suname = pilR.Suname
            .Piboname = pilR.Piboname
            .Jumin = pilR.Jumin
            .Sex = pilR.Sex
            .birthDay = pilR.birthDay
            .Tel = pilR.Tel
            .hpTel = pilR.hpTel
            .Post = pilR.Post
            .Juso = pilR.Juso
            .Bunji = pilR.Bunji
            .Wekuk = pilR.Wekuk
        End With

        ' Today's date as yyyyMMdd, handed to the chosen builder; the dates actually sent in the
        ' report come from piR.Ymd.
        Dim ymd As String = Format(Date.Now, "yyyyMMdd")
        Select Case Trim(infectType)
            Case "11"   '신고
                infectOccurrence(ymd)
            Case "12"   '검체
                infectSample(ymd)
            Case "13"   '결과
                infectResult(ymd)
        End Select

        Return True
    End Function
    Private Sub frmInfectManagement_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' Opens list pages for types 11 to 13. Only OGCR is refreshed here, so infectResultList sends
    ''' the name, birth date and disease codes from whatever piR already holds.
    ''' </summary>
    Public Function firstSettingOnList() As Boolean
        onLoading = True

        piR.OGCR = Trim(Mid(WSREC.YoungsuPrtProg, 5))

        Dim ymd As String = Format(Date.Now, "yyyyMMdd")
        Select Case Trim(infectType)
            Case "11"   '신고
                infectOccurrenceList(ymd)
            Case "12"   '검체
                infectSampleList(ymd)
            Case "13"   '결과
                infectResultList(ymd)
        End Select

        Return True
    End Function

    ''' <summary>
    ''' Maps types 21 to 23 to fixed entry forms and types 41 to 43 to a list or a form depending on
    ''' infectListShow, then sends the shared specimen parameters to that page.
    ''' </summary>
    Public Function firstsettingOnSpeciment() As Boolean

        Dim ymd As String = Format(Date.Now, "yyyyMMdd")

        Dim url As String = ""

        onLoading = True

        With piR
            .OGCR = Trim(Mid(WSREC.YoungsuPrtProg, 5))
            ' A blank Ymd would send an empty report date, so it falls back to today before
            ' infectSpeciment copies it into sttemnt_De.
            If Trim(.Ymd) = "" Then .Ymd = Format(Date.Now, "yyyyMMdd")
        End With

        Select Case Trim(infectType)
            Case "21"   '홍역
                url = $"https://is.{kdca}/tids/anids/iss/infz/reportAutoForm.vp?"
            Case "22"   '수족구
                url = $"https://is.{kdca}/tids/anids/iss/hfmd/reportAutoForm.vp?"
            Case "23"   ''유행성 각결막염
                url = $"https://is.{kdca}/tids/anids/iss/eyedis/reportAutoForm.vp?"
            Case "41"   '코로나 19
                If infectListShow = True Then
                    url = $"https://is.{kdca}/tids/anids/iss/giinfc/giinfcList.vp?"
                Else
                    url = $"https://is.{kdca}/tids/anids/iss/giinfc/reportAutoForm.vp?"
                End If
            Case "42"   'ARI
                If infectListShow = True Then
                    url = $"https://is.{kdca}/tids/anids/iss/ari/ariList.vp?"
                Else
                    url = $"https://is.{kdca}/tids/anids/iss/ari/reportAutoForm.vp?"
                End If
            Case "43"   '중동감염
                If infectListShow = True Then
                    url = $"https://is.{kdca}/tids/anids/iss/evinfc/evinfcList.vp?"
                Else
                    url = $"https://is.{kdca}/tids/anids/iss/evinfc/reportAutoForm.vp?"
                End If
            Case Else
                ' Assigning the function name sets the return value, so an unknown type returns
                ' False without any navigation.
                firstsettingOnSpeciment = False
                Exit Function
        End Select

        infectSpeciment(url)
        firstsettingOnSpeciment = True
    End Function

    ''' <summary>
    ''' Unlike the other builders, this one keeps DPLCT_AT at "1" and never consults the third
    ''' character of YoungsuPrtProg.
    ''' </summary>
    Private Sub infectOccurrenceList(ymd As String)
        Dim url As String
        Dim param As String
        Dim ir As infectionOccurrenceRecord
        ir = New infectionOccurrenceRecord

        ioRecordClear(ir)

        With piR
            ' UTF-8 URL encoding keeps Korean text and reserved characters intact inside the query
            ' string.
            ir.OGCR = UrlEncode(piR.OGCR, System.Text.Encoding.UTF8)
            ir.DPLCT_AT = "1"
            ir.RSPNS_MSSAGE_TY = "0"
            ir.hsptl_Swbser = "melnono"
            ir.hsptl_Swknd = "New클릭"
        End With
        ' Every param string begins with "&" and is appended after the "?" that ends each address,
        ' giving "...vp?&ogcr=...".
        param = "&ogcr=" & ir.OGCR & "&dplct_at=" & ir.DPLCT_AT & "&rspns_mssage_ty=" & ir.RSPNS_MSSAGE_TY & "&hsptl_swbser=" & ir.hsptl_Swbser & "&hsptl_swknd=" & ir.hsptl_Swknd
        url = $"https://is.{kdca}/tids/anids/sttemnt/reportList.vp?"

        webBrowserCall(url & param)

    End Sub
    ''' <summary>
    ''' Opens a static info page named after the disease code. The folder depends on Ymd compared as
    ''' a string, which orders correctly only for eight-digit yyyyMMdd values, e.g. "20191231" takes
    ''' the older folder and "20200101" the newer one.
    ''' </summary>
    Public Function firstSettingOnInfo(infectGubun As String, infectCode As String, Ymd As String) As Boolean

        onLoading = True

        Dim fName As String = infectCode & ".html"
        Dim url As String
        If Ymd >= "20200101" Then
            url = "http://www.ixnenex.kr/infectinfov2.1/" & fName
        Else
            url = "http://www.ixnenex.kr/infectinfo/" & fName
        End If

        webBrowserCall(url)

        firstSettingOnInfo = True

    End Function

    ''' <summary>
    ''' Builds the full report form: patient identity, contact, address, disease group and code,
    ''' dates, facility number and doctor, plus fixed response and software fields.
    ''' </summary>
    Private Sub infectOccurrence(ymd As String)
        Dim url As String
        Dim param As String
        Dim ir As infectionOccurrenceRecord

        ir = New infectionOccurrenceRecord

        ioRecordClear(ir)
        With piR
            ir.OGCR = UrlEncode(piR.OGCR, System.Text.Encoding.UTF8)        '명세서검색번호   *
            ir.patnt_Nm = UrlEncode(piR.Suname, System.Text.Encoding.UTF8)             '환자명    *
            ir.PATNT_IHIDNUM = piR.Jumin       '환자주민번호   *
            ir.PATNT_REGIST_NO = piR.Chart  '환자등록번호
            ir.PRTCTOR_NM = UrlEncode(piR.Piboname, System.Text.Encoding.UTF8)        '보호자명
            ir.patnt_Sexdstn_Cd = "1"    '환자성별 코드  *  1: 남 2: 여
            ' Only "F", in either case, maps to "2"; any other value keeps the default "1".
            If UCase(piR.Sex) = "F" Then ir.patnt_Sexdstn_Cd = "2"
            ir.PATNT_TELNO = CsString.GetHyphenatedPhoneNumber(piR.Tel)        '환자전화번호
            ir.PATNT_MBTLNUM = CsString.GetHyphenatedPhoneNumber(piR.hpTel) '환자핸드폰번호      *
            ir.PATNT_RN_ZIP = piR.Post '환자집우편번호       *
            ir.PATNT_RDNMADR = UrlEncode(piR.Juso, System.Text.Encoding.UTF8)        '환자집주소 *
            ir.PATNT_RDNMADR_DTL = UrlEncode(piR.Bunji, System.Text.Encoding.UTF8) '환자집주소상세     *
            ir.icdGrp_Cd = piR.infectGubun        '감염병그룹코드 *
            ir.icd_Cd = piR.infectCode       '감염병코드 *
            ' Val then Format pads the numeric value to eight digits, e.g. "1231" becomes
            ' "00001231". The same date is sent as the occurrence, diagnosis and report date.
            ir.ATFSS_DE = Format(Val(piR.Ymd), "00000000") '발생일자 *
            ir.dgnss_De = Format(Val(piR.Ymd), "00000000") '진단일자 *
            ir.sttemnt_De = Format(Val(piR.Ymd), "00000000") '신고일자 *
            ir.PATNT_CL_CD = "1"        '환자구분 코드
            ir.MDLCNST_KCN_INSTT_ID = piR.Yoyangkiho      '요양기관번호 *
            ir.DOCTR_NM = UrlEncode(piR.doctorName, System.Text.Encoding.UTF8)        '의사명 *
            ir.hsptl_Swbser = "melnono"  '병의원소프트웨어제조사명
            ir.hsptl_Swknd = "New클릭"      '병의원SW명
            ir.DPLCT_AT = "1"       '중복여부
            ' A "1" in the third character of YoungsuPrtProg switches DPLCT_AT to "0"; any other
            ' character keeps "1". The sample, result and specimen builders apply the same rule.
            If Mid(WSREC.YoungsuPrtProg, 3, 1) = "1" Then
                ir.DPLCT_AT = "0"
            End If
            ir.RSPNS_MSSAGE_TY = "0"    '정상응답메시지구분
            ir.FRGNR_AT = "N"        '외국인여부
            ' Wekuk is trimmed first, so " 1" also marks a foreign patient; every other value
            ' sends "N".
            If Trim(piR.Wekuk) = "1" Then
                ir.FRGNR_AT = "Y"
            End If
        End With

        ' Only values passed through UrlEncode above are escaped; Jumin, Chart, Post, the codes
        ' and the hyphenated phone numbers go in as they are, so they must not contain "&", "=" or
        ' spaces.
        param = "&ogcr=" & ir.OGCR & "&patnt_nm=" & ir.patnt_Nm & "&patnt_ihidnum=" & ir.PATNT_IHIDNUM & "&patnt_regist_no=" & ir.PATNT_REGIST_NO & "&patctor_nm=" & ir.PRTCTOR_NM _
            & "&patnt_sexdstn_cd=" & ir.patnt_Sexdstn_Cd _
            & "&patnt_telno=" & ir.PATNT_TELNO _
            & "&patnt_mbtlnum=" & ir.PATNT_MBTLNUM _
            & "&patnt_rn_zip=" & ir.PATNT_RN_ZIP _
            & "&patnt_rdnmadr=" & ir.PATNT_RDNMADR _
            & "&patnt_rdnmadr_dtl=" & ir.PATNT_RDNMADR_DTL _
            & "&icdgrp_cd=" & ir.icdGrp_Cd _
            & "&icd_cd=" & ir.icd_Cd _
            & "&atfss_de=" & ir.ATFSS_DE _
            & "&dgnss_de=" & ir.dgnss_De _
            & "&sttemnt_de=" & ir.sttemnt_De _
            & "&patnt_cl_cd=" & ir.PATNT_CL_CD _
            & "&mdlcnst_kcn_instt_id=" & ir.MDLCNST_KCN_INSTT_ID _
            & "&doctr_nm=" & ir.DOCTR_NM _
            & "&hsptl_swbser=" & ir.hsptl_Swbser _
            & "&hsptl_swknd=" & ir.hsptl_Swknd _
            & "&dplct_at=" & ir.DPLCT_AT _
            & "&rspns_mssage_ty=" & ir.RSPNS_MSSAGE_TY _
            & "&frgnr_at=" & ir.FRGNR_AT

        url = $"https://is.{kdca}/tids/anids/sttemnt/reportAutoForm.vp?"

        webBrowserCall(url & param)

    End Sub

    ''' <summary>
    ''' Opens the sample application list, sending only the key, the duplicate flag and the fixed
    ''' fields, with no patient data.
    ''' </summary>
    Private Sub infectSampleList(ymd As String)
        Dim url As String
        Dim param As String
        Dim ir As infectionSampleRecord

        ir = New infectionSampleRecord

        isRecordClear(ir)
        With piR
            ir.OGCR = UrlEncode(piR.OGCR, System.Text.Encoding.UTF8)  '클릭식별자
            ir.DPLCT_AT = "1"    '중복여부 1: 중복 0: 중복아님
            If Mid(WSREC.YoungsuPrtProg, 3, 1) = "1" Then
                ir.DPLCT_AT = "0"
            End If
            ir.RSPNS_MSSAGE_TY = "0"    '정상응답메시지구분
            ir.hsptl_Swbser = "melnono"        '병의원소프트웨어제조사명
            ir.hsptl_Swknd = "New클릭"        '병의원소프트웨어명
        End With

        param = "&ogcr=" & ir.OGCR & "&dplct_at=" & ir.DPLCT_AT & "&rspns_mssage_ty=" & ir.RSPNS_MSSAGE_TY & "&hsptl_swbser=" & ir.hsptl_Swbser & "&hsptl_swknd=" & ir.hsptl_Swknd

        url = $"https://is.{kdca}/tids/anids/experiment/applicationList.vp?"

        webBrowserCall(url & param)
    End Sub
    ''' <summary>
    ''' Fills the sample form with the doctor's name and licence, the patient's name, chart number,
    ''' birth date, address and sex, and the disease codes.
    ''' </summary>
    Private Sub infectSample(ymd As String)
        Dim url As String
        Dim param As String
        Dim ir As infectionSampleRecord

        ir = New infectionSampleRecord

        isRecordClear(ir)
        With piR
            ir.OGCR = UrlEncode(piR.OGCR, System.Text.Encoding.UTF8)   '클릭식별자
            ir.DPLCT_AT = "1"    '중복여부 1: 중복 0: 중복아님
            If Mid(WSREC.YoungsuPrtProg, 3, 1) = "1" Then
                ir.DPLCT_AT = "0"
            End If
            ir.RSPNS_MSSAGE_TY = "0"    '정상응답메시지구분
            ir.chrg_Doctor_Nm = UrlEncode(piR.doctorName, System.Text.Encoding.UTF8)    '담당의사 성명
            ir.chrg_Doctor_Lcnsno = piR.doctorMeonheo    '담당의사 면허번호
            ir.pat_Nm_Orig = UrlEncode(piR.Suname, System.Text.Encoding.UTF8)        '환자_성명_원문
            ir.pat_Patnt_No = piR.Chart '환자등록번호(차트번호)
            ir.pat_Birthdy = piR.birthDay    '환자_출생일
            ir.pat_Zip_rn = piR.Post    '환자_우편번호
            ir.pat_Adres_Rn = UrlEncode(piR.Juso, System.Text.Encoding.UTF8)    '환자_주소
            ir.pat_Adres_Rn_Dtl = UrlEncode(piR.Bunji, System.Text.Encoding.UTF8) '환자주소상세 
            ir.pat_Sexdstn = "1"   '환자성별구분 코드   1: 남, 2: 여
            If UCase(piR.Sex) = "F" Then ir.pat_Sexdstn = "2"
            ir.icdGrp_Cd = piR.infectGubun        '감염병그룹코드
            ir.icd_Cd = piR.infectCode        '감염병코드
            ir.hsptl_Swbser = "melnono"        '병의원소프트웨어제조사명
            ir.hsptl_Swknd = "New클릭"        '병의원소프트웨어명
        End With

        param = "&ogcr=" & ir.OGCR & "&dplct_at=" & ir.DPLCT_AT & "&rspns_mssage_ty=" & ir.RSPNS_MSSAGE_TY _
            & "&chrg_doctor_nm=" & ir.chrg_Doctor_Nm _
            & "&chrg_doctor_lcnsno=" & ir.chrg_Doctor_Lcnsno _
            & "&pat_nm_orig=" & ir.pat_Nm_Orig _
            & "&pat_patnt_no=" & ir.pat_Patnt_No _
            & "&pat_birthdy=" & ir.pat_Birthdy _
            & "&pat_zip_rn=" & ir.pat_Zip_rn _
            & "&pat_adres_rn=" & ir.pat_Adres_Rn _
            & "&pat_adres_rn_dtl=" & ir.pat_Adres_Rn_Dtl _
            & "&pat_sexdstn=" & ir.pat_Sexdstn _
            & "&icdgrip_cd=" & ir.icdGrp_Cd _
            & "&icd_cd=" & ir.icd_Cd _
            & "&hsptl_swbser=" & ir.hsptl_Swbser _
            & "&hsptl_swknd=" & ir.hsptl_Swknd

        url = $"https://is.{kdca}/tids/anids/piacpt/reportAutoForm.vp?"

        webBrowserCall(url & param)

    End Sub
    ''' <summary>
    ''' Opens the result list with the patient's name, birth date and disease codes as search
    ''' fields, so the list is narrowed to that patient and disease.
    ''' </summary>
    Private Sub infectResultList(ymd As String)
        Dim url As String
        Dim param As String
        Dim ir As infectionResultRecord

        ir = New infectionResultRecord

        irRecordClear(ir)

        With piR
            ir.OGCR = UrlEncode(piR.OGCR, System.Text.Encoding.UTF8) '클릭식별자
            ir.DPLCT_AT = "1"    '중복여부 1: 중복 0: 중복아님
            If Mid(WSREC.YoungsuPrtProg, 3, 1) = "1" Then
                ir.DPLCT_AT = "0"
            End If
            ir.RSPNS_MSSAGE_TY = "0"    '정상응답메시지구분
            ir.search_Icdgrp_Cd = piR.infectGubun    '검색감염병그룹코드
            ir.search_Icd_Cd = piR.infectCode    '검색감염병코드
            ir.search_Patnt_Nm = UrlEncode(piR.Suname, System.Text.Encoding.UTF8)    '검색환자명
            ir.search_Patnt_Lifyea_Md = piR.birthDay '검색환자생년월일
            ir.hsptl_Swbser = "melnono"        '병의원소프트웨어제조사명
            ir.hsptl_Swknd = "New클릭"        '병의원소프트웨어명
        End With

        param = "&ogcr=" & ir.OGCR & "&dplct_at=" & ir.DPLCT_AT & "&rspns_mssage_ty=" & ir.RSPNS_MSSAGE_TY _
            & "&search_patnt_nm=" & ir.search_Patnt_Nm _
            & "&search_patnt_lifyea_md=" & ir.search_Patnt_Lifyea_Md _
            & "&search_icdgrip_cd=" & ir.search_Icdgrp_Cd _
            & "&search_icd_cd=" & ir.search_Icd_Cd _
            & "&hsptl_swbser=" & ir.hsptl_Swbser _
            & "&hsptl_swknd=" & ir.hsptl_Swknd

        url = $"https://is.{kdca}/tids/anids/pthgogan/pthgoganList.vp?"

        webBrowserCall(url & param)

    End Sub
    ''' <summary>
    ''' Fills the result form with the patient's name, sex, birth date and chart number and the
    ''' disease codes; kwa_Ward_Nm is set but not added to the query.
    ''' </summary>
    Private Sub infectResult(ymd As String)
        Dim url As String
        Dim param As String
        Dim ir As infectionResultRecord

        ir = New infectionResultRecord

        irRecordClear(ir)
        With piR
            ir.OGCR = UrlEncode(piR.OGCR, System.Text.Encoding.UTF8) '클릭식별자
            ir.DPLCT_AT = "1"    '중복여부 1: 중복 0: 중복아님
            If Mid(WSREC.YoungsuPrtProg, 3, 1) = "1" Then
                ir.DPLCT_AT = "0"
            End If
            ir.RSPNS_MSSAGE_TY = "0"    '정상응답메시지구분
            ir.patnt_Nm = UrlEncode(piR.Suname, System.Text.Encoding.UTF8)    '환자_성명
            ir.patnt_Sexdstn_Cd = "1"    '환자성별구분코드 1:남, 2:여
            If UCase(piR.Sex) = "F" Then ir.patnt_Sexdstn_Cd = "2"
            ir.patnt_Lifyea_Md = piR.birthDay '환자생년월일
            ir.patnt_Resist_No = piR.Chart    '환자등록번호
            ir.kwa_Ward_Nm = ""    '진료과/병실
            ir.icdGrp_Cd = piR.infectGubun    '감염병그룹코드
            ir.icd_Cd = piR.infectCode    '감염병코드
            ir.hsptl_Swbser = "melnono"        '병의원소프트웨어제조사명
            ir.hsptl_Swknd = "New클릭"        '병의원소프트웨어명
        End With


        param = "&ogcr=" & ir.OGCR & "&dplct_at=" & ir.DPLCT_AT & "&rspns_mssage_ty=" & ir.RSPNS_MSSAGE_TY _
            & "&patnt_nm=" & ir.patnt_Nm _
            & "&patnt_sexdstn_cd=" & ir.patnt_Sexdstn_Cd _
            & "&patnt_lifyea_md=" & ir.patnt_Lifyea_Md _
            & "&patnt_regist_no=" & ir.patnt_Resist_No _
            & "&icdgrip_cd=" & ir.icdGrp_Cd _
            & "&icd_cd=" & ir.icd_Cd _
            & "&hsptl_swbser=" & ir.hsptl_Swbser _
            & "&hsptl_swknd=" & ir.hsptl_Swknd

        url = $"https://is.{kdca}/tids/anids/pthgogan/reportAutoForm.vp?"

        webBrowserCall(url & param)

    End Sub
    ''' <summary>
    ''' The only navigation point; each call leads to a DocumentCompleted event, which is how
    ''' replies come back to this form.
    ''' </summary>
    Private Sub webBrowserCall(infectUrl As String)
        wbinfect.Navigate(infectUrl)

    End Sub
    ''' <summary>
    ''' Inspects each completed page. For types 11 to 13 it either closes the list view or looks for
    ''' an XML reply to the submitted form. Other types only ever get past the onLoading check.
    ''' </summary>
    Private Sub wbinfect_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles wbinfect.DocumentCompleted
        Dim hdoc As HtmlDocument
        Dim rsText As String = Nothing

        If Trim(infectType) = "00" Then
            Exit Sub
        End If

        ' The first load after an entry point is the form or list itself, not a reply, so it is
        ' skipped once and the flag cleared.
        If onLoading = True Then
            onLoading = False
            Exit Sub
        End If

        With wbinfect
            Select Case Trim(infectType)
                Case "11", "12", "13"
                    ' In list mode no reply is expected, so the next completed page simply closes
                    ' the form.
                    If infectListShow Then
                        Me.Close()
                        Exit Sub
                    End If
                    hdoc = .Document
                    Try
                        ' Takes the text of the document's first element. An empty or missing
                        ' document throws and is swallowed, leaving rsText as Nothing; InStr then
                        ' returns 0 and the page is ignored.
                        rsText = hdoc.All(0).InnerText
                    Catch
                    End Try
                    hdoc = Nothing
                    .ScriptErrorsSuppressed = True
                    ' Only a page whose text contains an XML declaration counts as the service's
                    ' reply. Any other page leaves the form open so the user can keep working in
                    ' it.
                    If InStr(1, rsText, "<?xml") > 0 Then
                        responseUpdate(rsText)
                        Me.Close()
                        Exit Sub
                    End If
            End Select
        End With

    End Sub
    ''' <summary>
    ''' Reads the reply's code and code_dt values through xmlValueSeek. A "201" code sets il_check1,
    ''' il_check2 or il_check3 on the infectlist row keyed by pilR.Auto, matching infectType 11, 12
    ''' or 13. Any other code is looked up with errorMessageSeek and shown to the user.
    ''' </summary>
    Private Function responseUpdate(responseText As String) As Boolean
        Dim updStr As String
        Dim errMsg As String = ""

        ' Every hyphen is removed from the whole reply before the tags are searched, so the code
        ' and message values never contain "-".
        responseText = Replace(responseText, "-", "")

        Dim echoNo As String
        Dim echoMsg As String

        echoNo = xmlValueSeek(responseText, "<code>", "</code>")
        echoMsg = xmlValueSeek(responseText, "<code_dt>", "</code_dt>")

        ' Only "201" counts as success. A success for a type outside 11 to 13 updates nothing but
        ' still returns True.
        Select Case Trim(echoNo)
            Case "201"
                Select Case Trim(infectType)
                    Case "11"   '신고 체크
                        updStr = " UPDATE infectlist SET "
                        updStr = updStr & " il_check1 = '1' "
                        updStr = updStr & " WHERE il_auto = " & pilR.Auto & " "
                        My_EXECUTE(myCon, updStr, WSREC.DBDir)
                        Call Msg("정상신고 되었습니다.!!", MessageBoxButtons.OK, 1, "")
                    Case "12"   '검체 체크
                        updStr = " UPDATE infectlist SET "
                        updStr = updStr & " il_check2 = '1' "
                        updStr = updStr & " WHERE il_auto = " & pilR.Auto & " "
                        My_EXECUTE(myCon, updStr, WSREC.DBDir)
                        Call Msg("정상신고 되었습니다.!!", MessageBoxButtons.OK, 1, "")
                    Case "13"   '결과통보 체크
                        updStr = " UPDATE infectlist SET "
                        updStr = updStr & " il_check3 = '1' "
                        updStr = updStr & " WHERE il_auto = " & pilR.Auto & " "
                        My_EXECUTE(myCon, updStr, WSREC.DBDir)
                        Call Msg("정상신고 되었습니다.!!", MessageBoxButtons.OK, 1, "")

                End Select
                responseUpdate = True
            Case Else
                errMsg = errorMessageSeek(infectType, echoNo)
                Call Msg("에러가 발생하였습니다.!!" & vbNewLine & vbNewLine & "에러코드 : " & errMsg, MessageBoxButtons.OK, 1, "")
                responseUpdate = False
        End Select


    End Function
    ''' <summary>
    ''' Sends the parameters shared by every specimen page to the address chosen by
    ''' firstsettingOnSpeciment.
    ''' </summary>
    Private Sub infectSpeciment(infectUrl As String)
        Dim param As String = ""
        Dim ir As infectionSpecimenRecord

        ir = New infectionSpecimenRecord

        With piR
            ir.OGCR = UrlEncode(piR.OGCR, System.Text.Encoding.UTF8)        '명세서검색번호
            ir.DPLCT_AT = "1"  '중복여부 1: 중복 0: 중복아님
            If Mid(WSREC.YoungsuPrtProg, 3, 1) = "1" Then
                ir.DPLCT_AT = "0"
            End If
            ir.RSPNS_MSSAGE_TY = "0" '응답메시지구분 00:성공, 0:실패, 10:중복, 11:0내역

            ' The report date is sent exactly as piR.Ymd holds it, without the eight-digit padding
            ' that infectOccurrence applies.
            ir.sttemnt_De = piR.Ymd
            ir.hsptl_Swbser = "melnono"
            ir.hsptl_Swknd = "New클릭"
        End With

        param = "&ogcr=" & ir.OGCR & "&dplct_at=" & ir.DPLCT_AT & "&rspns_mssage_ty=" & ir.RSPNS_MSSAGE_TY _
            & "&sttemnt_de=" & ir.sttemnt_De _
            & "&hsptl_swbser=" & ir.hsptl_Swbser _
            & "&hsptl_swknd=" & ir.hsptl_Swknd

        webBrowserCall(infectUrl & param)

    End Sub
End Class
