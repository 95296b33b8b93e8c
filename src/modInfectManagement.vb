' Holds the record layouts for infectious disease reporting data and the helpers that work on
' them. One routine per layout resets every member to a blank value. A loader maps one infectlist
' database row into infectListRecord, and a plain-text scan pulls one tagged value out of a
' response string. A two-level lookup turns a report type and a result code into a Korean item
' label, and a percent-encoder prepares text for a URL or form body. Loading goes ilReadFromAuto,
' then My_SELECT, then ilReadFromDT (which starts from ilRecordClear); encoding goes UrlEncode,
' UrlEncodeToBytes, UrlEncodeBytesToBytesInternal, with IsSafe and IntToHex as helpers.
Imports cspModCommon

Module modInfectManagement
#Region "Infectious Diseases Management 관련 자료구조"
    ''' <summary>
    ''' Flat record mirroring the il_ columns of infectlist. Auto is the only numeric member and
    ''' every other member is a String. ilReadFromDT fills all of them except OGCR from a trimmed
    ''' column.
    ''' </summary>
    Public Structure infectListRecord
        ''' <summary>
        ''' Double key that ilReadFromAuto matches against il_auto.
        ''' </summary>
        Dim Auto As Double          ' 자동부여번호 / 주민번호
        Dim Saup As String          ' 사업자번호
        Dim Weibgu As String        ' 의료재활기관명
        Dim Chart As String         ' 환자 등록 번호
        Dim Yuhyung As String       ' 진단명
        Dim Jinchal As String       ' 퇴원과
        Dim Ymd As String           ' 진찰일
        Dim Index As String         ' 상병코드
        Dim infectGubun As String   ' 감염명 구분
        Dim infectCode As String    ' 감염명 코드
        Dim infectName As String    ' 감염병명
        Dim Check1 As String        ' 발생신고여부
        Dim Check2 As String        ' 진단단순가염여부
        Dim Check3 As String        ' 방역흉보병원체배양검사
        Dim Status As String        ' 현재 상태 '0': 정상상태, '1':상병명 미반영, '2':진료기록 미반영, '3':감염병 System 미전송
        Dim Suname As String        ' 환자명
        Dim Sex As String           ' 환자 성별
        Dim birthDay As String      ' 생년월일
        Dim Jumin As String         ' 주민등록번호
        Dim Piboname As String      ' 환자 보호자명
        Dim Tel As String           ' 환자 전화번호
        Dim hpTel As String         ' 환자 핸드폰번호
        Dim Post As String          ' 환자 우편번호
        Dim Juso As String          ' 환자 주소
        Dim Bunji As String         ' 환자 상세주소
        Dim Wekuk As String         ' 환자 외국여부
        Dim docName As String       ' 담당의사명
        Dim docMeonheo As String    ' 담당의사 면허번호
        Dim Yoyangkiho As String    ' 요양기관기호
        ''' <summary>
        ''' Dc is the one String member that ilRecordClear does not blank: it is reset to "0". So a
        ''' cleared record has "0" here, while a record loaded from a row whose il_dc is null has
        ''' "".
        ''' </summary>
        Dim Dc As String            ' 응급등급
        Dim inUser As String        ' 기록지작성자
        Dim inDate As String        ' 기록작성일시
        Dim OGCR As String          ' 수행기관코드
        Dim Etc1 As String          ' 기타1
        Dim Etc2 As String          ' 기타2
        Dim Etc3 As String          ' 기타3
        Dim Etc4 As String          ' 기타4
        Dim Etc5 As String          ' 기타5
    End Structure
    ''' <summary>
    ''' Public module field, so it is a single record visible to every caller in the project.
    ''' Because it is a Structure, assigning it to a local copies the members, and changes to that
    ''' copy do not reach pilR.
    ''' </summary>
    Public pilR As infectListRecord

    ''' <summary>
    ''' Every member is a String, so dates, codes and flags are carried as text with no parsing or
    ''' range checks in this module. ioRecordClear resets each member in the same order as they are
    ''' declared here.
    ''' </summary>
    Public Structure infectionOccurrenceRecord
        Dim OGCR As String
        Dim patnt_Nm As String
        Dim PATNT_IHIDNUM As String
        Dim PATNT_REGIST_NO As String
        Dim PRTCTOR_NM As String
        Dim patnt_Sexdstn_Cd As String
        Dim PATNT_TELNO As String
        Dim PATNT_MBTLNUM As String
        Dim PATNT_RN_ZIP As String
        Dim PATNT_RDNMADR As String
        Dim PATNT_RDNMADR_DTL As String
        Dim RESDNC_INDSTNCT_AT As String
        Dim IDNTY_UKNWN_AT As String
        Dim PATNT_OCCP_CD As String
        Dim OCCP_DTL_INFO As String
        Dim icdGrp_Cd As String
        Dim icd_Cd As String
        Dim EIDS_SYMPTMS As String
        Dim ATFSS_DE As String
        Dim dgnss_De As String
        Dim sttemnt_De As String
        Dim DSNDGNSS_INSPCT_RESULT_TY_CD As String
        Dim HSPTLZ_TY_CD As String
        Dim PATNT_CL_CD As String
        Dim DEATH_AT_CD As String
        Dim rm_Info As String
        Dim MDLCNST_KCN_INSTT_ID As String
        Dim DOCTR_NM As String
        Dim hsptl_Swbser As String
        Dim hsptl_Swknd As String
        Dim DPLCT_AT As String
        Dim RSPNS_MSSAGE_TY As String
        Dim PARATYPHOID_GERM_INFO As String
        Dim DYSENTERY_GERM_INFO As String
        Dim ENTGERM_GERM_INFO As String
        Dim ENTGERM_GERM_ETC_INFO As String
        Dim SCRBTYPH_INSPCT_MTH As String
        Dim SCRBTYPH_INSPCT_RATE As String
        Dim SCRBTYPH_INSPCT_RATE_ETC As String
        Dim SFTS_TICK_BITE As String
        Dim SFTS_SYMPTMS As String
        Dim SFTS_HSPTLZ_INFO As String
        Dim RABIES_BITE_INFO As String
        Dim RABIES_HSPTLZ_INFO As String
        Dim RABIES_TRTMNT As String
        Dim CPE_RESULT_CD As String
        Dim FRGNR_AT As String      '내외국인구분(생전서비스 API 사용)
    End Structure

    ''' <summary>
    ''' Members prefixed search_ sit beside the report members in one layout. irRecordClear blanks
    ''' both groups together, so a cleared record carries no leftover search values.
    ''' </summary>
    Public Structure infectionResultRecord
        Dim OGCR As String
        Dim DPLCT_AT As String
        Dim RSPNS_MSSAGE_TY As String
        Dim patnt_Nm As String
        Dim patnt_Sexdstn_Cd As String
        Dim patnt_Lifyea_Md As String
        Dim patnt_Resist_No As String
        Dim kwa_Ward_Nm As String
        Dim spm_Ty_List As String
        Dim spm_Ty_Etc As String
        Dim inspct_Mth_Ty_List As String
        Dim inspct_Mth_Ty_Etc As String
        Dim icdGrp_Cd As String
        Dim icd_Cd As String
        Dim pthgogan_Cd As String
        Dim request_De As String
        Dim dgnss_De As String
        Dim rm_Info As String
        Dim inspctInstt_Charger_Nm As String
        Dim hsptl_Swbser As String
        Dim hsptl_Swknd As String
        Dim search_Icdgrp_Cd As String
        Dim search_Icd_Cd As String
        Dim search_Pthgogan_Cd As String
        Dim search_Start_Reqest_De As String
        Dim search_End_Reqest_De As String
        Dim search_Start_Sttemnt_De As String
        Dim search_End_Sttemnt_De As String
        Dim search_Use_Reqest_De As String
        Dim search_Use_Sttemnt_De As String
        Dim search_Patnt_Nm As String
        Dim search_Patnt_Lifyea_Md As String
    End Structure

    ''' <summary>
    ''' All-String layout that isRecordClear resets member by member. Date members such as
    ''' pat_Birthdy and spm_Pick_De are plain text with no format enforced here.
    ''' </summary>
    Public Structure infectionSampleRecord
        Dim OGCR As String
        Dim DPLCT_AT As String
        Dim RSPNS_MSSAGE_TY As String
        Dim chrg_Doctor_Nm As String
        Dim chrg_Doctor_Lcnsno As String
        Dim pat_Nm_Orig As String
        Dim pat_Patnt_No As String
        Dim pat_Birthdy As String
        Dim pat_Atfss_De As String
        Dim pat_Zip_rn As String
        Dim pat_Adres_Rn As String
        Dim pat_Adres_Rn_Dtl As String
        Dim pat_Buld_Manage_No As String
        Dim pat_Sexdstn As String
        Dim pat_Pregnan_At As String
        Dim pat_Vacntn_At As String
        Dim pat_Vacntn_At_Prvonsh As String
        Dim chrgDoctr_Opin As String
        Dim spm_Sndng_Instt As String
        Dim inspct_Insttty_cd As String
        Dim inspct_Instt_cd As String
        Dim icdGrp_Cd As String
        Dim icd_Cd As String
        Dim exper_ID As String
        Dim spm_Cd As String
        Dim spm_Pick_De As String
        Dim dftDags_At As String
        Dim hsptl_Swbser As String
        Dim hsptl_Swknd As String
        Dim spm_Pick_Se As String
        Dim spm_Etc_Nm As String
        Dim reqEstinstt_Fxnum As String
        Dim reqEstinstt_Telno As String
    End Structure

    ''' <summary>
    ''' Smallest layout, six String members, all of which ispRecordClear resets.
    ''' </summary>
    Public Structure infectionSpecimenRecord
        Dim OGCR As String
        Dim DPLCT_AT As String
        Dim RSPNS_MSSAGE_TY As String
        Dim sttemnt_De As String
        Dim hsptl_Swbser As String
        Dim hsptl_Swknd As String
    End Structure
#End Region

#Region "감염병 목록 레코드를 Clear 한다."
    ''' <summary>
    ''' Resets the caller's variable in place through ByRef. A New infectListRecord starts with
    ''' Nothing in every String member; after this call each is "", Auto is 0 and Dc is "0". String
    ''' methods such as Length can then be called on any member without a Nothing check.
    ''' </summary>
    Public Sub ilRecordClear(ByRef ilR As infectListRecord)
        ilR.Auto = 0
        ilR.Saup = ""          ' 사업자번호
        ilR.Weibgu = ""        ' 의료재활기관명
        ilR.Chart = ""         ' 환자 등록 번호
        ilR.Yuhyung = ""       ' 진단명
        ilR.Jinchal = ""       ' 퇴원과
        ilR.Ymd = ""           ' 진찰일
        ilR.Index = ""         ' 상병코드
        ilR.infectGubun = ""   ' 감염명 구분
        ilR.infectCode = ""    ' 감염명 코드
        ilR.infectName = ""    ' 감염병명
        ilR.Check1 = ""        ' 발생신고여부
        ilR.Check2 = ""        ' 진단단순가염여부
        ilR.Check3 = ""        ' 방역흉보병원체배양검사
        ilR.Status = ""        ' 현재 상태 '0': 정상상태, '1':상병명 미반영, '2':진료기록 미반영, '3':감염병 System 미전송
        ilR.Suname = ""        ' 환자명
        ilR.Sex = ""           ' 환자 성별
        ilR.birthDay = ""      ' 생년월일
        ilR.Jumin = ""         ' 주민등록번호
        ilR.Piboname = ""      ' 환자 보호자명
        ilR.Tel = ""           ' 환자 전화번호
        ilR.hpTel = ""         ' 환자 핸드폰번호
        ilR.Post = ""          ' 환자 우편번호
        ilR.Juso = ""          ' 환자 주소
        ilR.Bunji = ""         ' 환자 상세주소
        ilR.Wekuk = ""         ' 환자 외국여부
        ilR.docName = ""       ' 담당의사명
        ilR.docMeonheo = ""    ' 담당의사 면허번호
        ilR.Yoyangkiho = ""    ' 요양기관기호
        ' Dc gets "0" rather than "", so code testing Dc = "" sees False on a freshly cleared
        ' record.
        ilR.Dc = "0"           ' 응급등급
        ilR.inUser = ""        ' 기록지작성자
        ilR.inDate = ""        ' 기록작성일시
        ilR.OGCR = ""          ' 수행기관코드
        ilR.Etc1 = ""          ' 기타1
        ilR.Etc2 = ""          ' 기타2
        ilR.Etc3 = ""          ' 기타3
        ilR.Etc4 = ""          ' 기타4
        ilR.Etc5 = ""          ' 기타5
    End Sub
#End Region

#Region "전염병 레코드를 Clear 한다."
    ''' <summary>
    ''' Sets every member of the occurrence record to "" through ByRef. No member has a non-empty
    ''' default here, unlike Dc in ilRecordClear.
    ''' </summary>
    Public Sub ioRecordClear(ByRef oioR As infectionOccurrenceRecord)
        oioR.OGCR = ""
        oioR.patnt_Nm = ""
        oioR.PATNT_IHIDNUM = ""
        oioR.PATNT_REGIST_NO = ""
        oioR.PRTCTOR_NM = ""
        oioR.patnt_Sexdstn_Cd = ""
        oioR.PATNT_TELNO = ""
        oioR.PATNT_MBTLNUM = ""
        oioR.PATNT_RN_ZIP = ""
        oioR.PATNT_RDNMADR = ""
        oioR.PATNT_RDNMADR_DTL = ""
        oioR.RESDNC_INDSTNCT_AT = ""
        oioR.IDNTY_UKNWN_AT = ""
        oioR.PATNT_OCCP_CD = ""
        oioR.OCCP_DTL_INFO = ""
        oioR.icdGrp_Cd = ""
        oioR.icd_Cd = ""
        oioR.EIDS_SYMPTMS = ""
        oioR.ATFSS_DE = ""
        oioR.dgnss_De = ""
        oioR.sttemnt_De = ""
        oioR.DSNDGNSS_INSPCT_RESULT_TY_CD = ""
        oioR.HSPTLZ_TY_CD = ""
        oioR.PATNT_CL_CD = ""
        oioR.DEATH_AT_CD = ""
        oioR.rm_Info = ""
        oioR.MDLCNST_KCN_INSTT_ID = ""
        oioR.DOCTR_NM = ""
        oioR.hsptl_Swbser = ""
        oioR.hsptl_Swknd = ""
        oioR.DPLCT_AT = ""
        oioR.RSPNS_MSSAGE_TY = ""
        oioR.PARATYPHOID_GERM_INFO = ""
        oioR.DYSENTERY_GERM_INFO = ""
        oioR.ENTGERM_GERM_INFO = ""
        oioR.ENTGERM_GERM_ETC_INFO = ""
        oioR.SCRBTYPH_INSPCT_MTH = ""
        oioR.SCRBTYPH_INSPCT_RATE = ""
        oioR.SCRBTYPH_INSPCT_RATE_ETC = ""
        oioR.SFTS_TICK_BITE = ""
        oioR.SFTS_SYMPTMS = ""
        oioR.SFTS_HSPTLZ_INFO = ""
        oioR.RABIES_BITE_INFO = ""
        oioR.RABIES_HSPTLZ_INFO = ""
        oioR.RABIES_TRTMNT = ""
        oioR.CPE_RESULT_CD = ""
        oioR.FRGNR_AT = ""    '내외국인구분(생전서비스 API 사용)

    End Sub
#End Region

#Region "검체의뢰 레코드를 Clear 한다."
    ''' <summary>
    ''' Sets every member of the sample record to "" through ByRef, in declaration order.
    ''' </summary>
    Public Sub isRecordClear(ByRef oisR As infectionSampleRecord)
        oisR.OGCR = ""
        oisR.DPLCT_AT = ""
        oisR.RSPNS_MSSAGE_TY = ""
        oisR.chrg_Doctor_Nm = ""
        oisR.chrg_Doctor_Lcnsno = ""
        oisR.pat_Nm_Orig = ""
        oisR.pat_Patnt_No = ""
        oisR.pat_Birthdy = ""
        oisR.pat_Atfss_De = ""
        oisR.pat_Zip_rn = ""
        oisR.pat_Adres_Rn = ""
        oisR.pat_Adres_Rn_Dtl = ""
        oisR.pat_Buld_Manage_No = ""
        oisR.pat_Sexdstn = ""
        oisR.pat_Pregnan_At = ""
        oisR.pat_Vacntn_At = ""
        oisR.pat_Vacntn_At_Prvonsh = ""
        oisR.chrgDoctr_Opin = ""
        oisR.spm_Sndng_Instt = ""
        oisR.inspct_Insttty_cd = ""
        oisR.inspct_Instt_cd = ""
        oisR.icdGrp_Cd = ""
        oisR.icd_Cd = ""
        oisR.exper_ID = ""
        oisR.spm_Cd = ""
        oisR.spm_Pick_De = ""
        oisR.dftDags_At = ""
        oisR.hsptl_Swbser = ""
        oisR.hsptl_Swknd = ""
        oisR.spm_Pick_Se = ""
        oisR.spm_Etc_Nm = ""
        oisR.reqEstinstt_Fxnum = ""
        oisR.reqEstinstt_Telno = ""

    End Sub
#End Region

#Region "병원체검사결과 레코드를 Clear 한다."
    ''' <summary>
    ''' Blanks both the report members and the search_ members of the result record through ByRef.
    ''' </summary>
    Public Sub irRecordClear(ByRef oirR As infectionResultRecord)
        oirR.OGCR = ""
        oirR.DPLCT_AT = ""
        oirR.RSPNS_MSSAGE_TY = ""
        oirR.patnt_Nm = ""
        oirR.patnt_Sexdstn_Cd = ""
        oirR.patnt_Lifyea_Md = ""
        oirR.patnt_Resist_No = ""
        oirR.kwa_Ward_Nm = ""
        oirR.spm_Ty_List = ""
        oirR.spm_Ty_Etc = ""
        oirR.inspct_Mth_Ty_List = ""
        oirR.inspct_Mth_Ty_Etc = ""
        oirR.icdGrp_Cd = ""
        oirR.icd_Cd = ""
        oirR.pthgogan_Cd = ""
        oirR.request_De = ""
        oirR.dgnss_De = ""
        oirR.rm_Info = ""
        oirR.inspctInstt_Charger_Nm = ""
        oirR.hsptl_Swbser = ""
        oirR.hsptl_Swknd = ""
        oirR.search_Icdgrp_Cd = ""
        oirR.search_Icd_Cd = ""
        oirR.search_Pthgogan_Cd = ""
        oirR.search_Start_Reqest_De = ""
        oirR.search_End_Reqest_De = ""
        oirR.search_Start_Sttemnt_De = ""
        oirR.search_End_Sttemnt_De = ""
        oirR.search_Use_Reqest_De = ""
        oirR.search_Use_Sttemnt_De = ""
        oirR.search_Patnt_Nm = ""
        oirR.search_Patnt_Lifyea_Md = ""

    End Sub
#End Region

#Region "검체전송 레코드를 Clear 한다."
    ''' <summary>
    ''' Blanks all six members of the specimen record through ByRef.
    ''' </summary>
    Public Sub ispRecordClear(ByRef oispR As infectionSpecimenRecord)
        oispR.OGCR = ""
        oispR.DPLCT_AT = ""
        oispR.RSPNS_MSSAGE_TY = ""
        oispR.sttemnt_De = ""
        oispR.hsptl_Swbser = ""
        oispR.hsptl_Swknd = ""

    End Sub
#End Region

#Region "전염병 정보를 infectList에서 읽어 infectListRecord구조로 변환"
    ''' <summary>
    ''' Builds a fresh record and clears it before copying columns, so a member this routine never
    ''' assigns ends up "" rather than Nothing. The row is only read, never changed.
    ''' </summary>
    Public Function ilReadFromDT(ByRef dr As DataRow) As infectListRecord
        Dim RtnValue As infectListRecord = New infectListRecord
        ilRecordClear(RtnValue)
        ' il_auto is converted straight to Double with no & "" guard. A DBNull in that column
        ' therefore raises InvalidCastException instead of becoming 0.
        RtnValue.Auto = dr("il_auto")
        ' Appending "" turns a DBNull column into an empty string before Trim. So a null il_saup
        ' gives "" and " 123 " gives "123"; every String column below uses the same pattern.
        RtnValue.Saup = Trim(dr("il_saup") & "")         ' 사업자번호
        RtnValue.Weibgu = Trim(dr("il_weibgu") & "")        ' 의료재활기관명
        RtnValue.Chart = Trim(dr("il_chart") & "")         ' 환자 등록 번호
        RtnValue.Yuhyung = Trim(dr("il_yuhyung") & "")       ' 진단명
        RtnValue.Jinchal = Trim(dr("il_jinchal") & "")       ' 퇴원과
        RtnValue.Ymd = Trim(dr("il_ymd") & "")           ' 진찰일
        RtnValue.Index = Trim(dr("il_index") & "")         ' 상병코드
        RtnValue.infectGubun = Trim(dr("il_infectgubun") & "")   ' 감염명 구분
        RtnValue.infectCode = Trim(dr("il_infectcode") & "")    ' 감염명 코드
        RtnValue.infectName = Trim(dr("il_infectname") & "")    ' 감염병명
        RtnValue.Check1 = Trim(dr("il_check1") & "")        ' 발생신고여부
        RtnValue.Check2 = Trim(dr("il_check2") & "")        ' 진단단순가염여부
        RtnValue.Check3 = Trim(dr("il_check3") & "")        ' 방역흉보병원체배양검사
        RtnValue.Status = Trim(dr("il_status") & "")        ' 현재 상태 '0': 정상상태, '1':상병명 미반영, '2':진료기록 미반영, '3':감염병 System 미전송
        RtnValue.Suname = Trim(dr("il_suname") & "")        ' 환자명
        RtnValue.Sex = Trim(dr("il_sex") & "")           ' 환자 성별
        RtnValue.birthDay = Trim(dr("il_birthday") & "")      ' 생년월일
        RtnValue.Jumin = Trim(dr("il_jumin") & "")         ' 주민등록번호
        RtnValue.Piboname = Trim(dr("il_piboname") & "")      ' 환자 보호자명
        RtnValue.Tel = Trim(dr("il_tel") & "")           ' 환자 전화번호
        RtnValue.hpTel = Trim(dr("il_hptel") & "")         ' 환자 핸드폰번호
        RtnValue.Post = Trim(dr("il_post") & "")          ' 환자 우편번호
        RtnValue.Juso = Trim(dr("il_juso") & "")          ' 환자 주소
        RtnValue.Bunji = Trim(dr("il_bunji") & "")         ' 환자 상세주소
        RtnValue.Wekuk = Trim(dr("il_wekuk") & "")         ' 환자 외국여부
        RtnValue.docName = Trim(dr("il_docname") & "")       ' 담당의사명
        RtnValue.docMeonheo = Trim(dr("il_docmeonheo") & "")    ' 담당의사 면허번호
        RtnValue.Yoyangkiho = Trim(dr("il_yoyangkiho") & "")    ' 요양기관기호
        RtnValue.Dc = Trim(dr("il_dc") & "")            ' 응급등급
        RtnValue.inUser = Trim(dr("il_inuser") & "")        ' 기록지작성자
        RtnValue.inDate = Trim(dr("il_indate") & "")        ' 기록작성일시
        ' OGCR takes no column from the row, so every record loaded here has it as "".
        RtnValue.OGCR = ""          ' 수행기관코드
        RtnValue.Etc1 = Trim(dr("il_etc1") & "")          ' 기타1
        RtnValue.Etc2 = Trim(dr("il_etc2") & "")          ' 기타2
        RtnValue.Etc3 = Trim(dr("il_etc3") & "")          ' 기타3
        RtnValue.Etc4 = Trim(dr("il_etc4") & "")          ' 기타4
        RtnValue.Etc5 = Trim(dr("il_etc5") & "")          ' 기타5

        Return RtnValue
    End Function
#End Region

#Region "주어진 자동부여번호(주민번호)로 한건 읽기"
    ''' <summary>
    ''' Clears oilR before querying, so on a False result the caller's record is already blank
    ''' instead of holding earlier data. ilAuto is passed ByRef but only read.
    ''' </summary>
    Public Function ilReadFromAuto(ByRef ilAuto As Double, ByRef oilR As infectListRecord) As Boolean
        ilRecordClear(oilR)
        Dim SqlStr As String = " SELECT * FROM infectlist "
        ' The numeric key is concatenated into the SQL text without quotes. Example: ilAuto 1024
        ' gives " SELECT * FROM infectlist  WHERE il_auto = 1024 ".
        SqlStr += " WHERE il_auto = " & ilAuto & " "
        Dim DT As DataTable = My_SELECT(myCon, SqlStr, WSREC.DBDir)
        ' No matching row returns False, with oilR left in its cleared state.
        If DT.Rows.Count = 0 Then
            Return False
        End If

        ' If several rows share the key, each pass overwrites oilR, so the caller gets the last
        ' row in the table's row order.
        For Each dr As DataRow In DT.Rows
            oilR = ilReadFromDT(dr)
        Next

        Return True
    End Function
#End Region

#Region "xml 문자열에서 각 항목 값 읽기"
    Public Function xmlValueSeek(ByVal responseText As String, ByVal scolName As String, ByVal ecolName As String) As String
        Dim RtnValue As String
        ' Split with a text delimiter matches the whole scolName and is case-sensitive. Only the
        ' first occurrence counts: the value is the text after the first scolName, up to the first
        ' ecolName that follows it. Example: "<r><code>3001</code></r>" with "<code>" and
        ' "</code>" gives "3001". The value is neither trimmed nor XML-unescaped, so "&amp;" stays
        ' as written.
        Dim Words() As String = Split(responseText, scolName)
        If Not IsArray(Words) Then
            RtnValue = ""
        Else
            ' An upper bound below 1 means Split found no scolName, so a missing start marker
            ' yields "".
            If UBound(Words) < 1 Then
                RtnValue = ""
            Else
                Dim Words1() As String = Split(Words(1), ecolName)
                If Not IsArray(Words1) Then
                    RtnValue = ""
                Else
                    ' If ecolName never follows the start marker, Split leaves one element, and
                    ' the whole remainder after scolName is returned. Example: "<a>xyz" with "<a>"
                    ' and "</a>" gives "xyz".
                    RtnValue = Words1(0)
                End If
            End If
        End If
        Return RtnValue
    End Function

#End Region

#Region "전염병 전송 결과 오류메시지 에러코드별 에러메시지내용 반환"
    ''' <summary>
    ''' Picks the code table by the trimmed report type, so " 11 " and "11" reach the same table. A
    ''' type outside the nine listed, or a code missing from its table, returns "". Example: ("12",
    ''' "3004") returns "담당의사 면허번호".
    ''' </summary>
    Public Function errorMessageSeek(ByVal infectType As String, ByVal errorNo As String) As String
        Dim RtnValue As String = ""
        Select Case Trim(infectType)
            Case "11"
                RtnValue = errorMessageType11(errorNo)
            Case "12"
                RtnValue = errorMessageType12(errorNo)
            Case "13"
                RtnValue = errorMessageType13(errorNo)
            Case "21"
                RtnValue = errorMessageType21(errorNo)
            Case "22"
                RtnValue = errorMessageType22(errorNo)
            Case "23"
                RtnValue = errorMessageType23(errorNo)
            Case "41"
                RtnValue = errorMessageType41(errorNo)
            Case "42"
                RtnValue = errorMessageType42(errorNo)
            Case "43"
                RtnValue = errorMessageType43(errorNo)
        End Select
        Return RtnValue
    End Function
#End Region

#Region "전염병 발생신고 오류메시지 에러코드별 에러메시지내용 반환"
    ''' <summary>
    ''' Maps a code for report type "11" to the label of the item it concerns; the code is trimmed
    ''' first and unmatched codes return "". Different codes can share a label: 3007 and 4011 both
    ''' give "확진검사결과", so the label alone cannot tell which code arrived.
    ''' </summary>
    Private Function errorMessageType11(ByVal errorNo As String) As String
        Dim RtnValue As String = ""
        Select Case Trim(errorNo)
            Case "2001"
                RtnValue = "감염병명발생신고 등록"
            Case "3001"
                RtnValue = "성명"
            Case "3002"
            Case "3003"
                RtnValue = "직업"
            Case "3004"
                RtnValue = "전화번호(이동 전화번호)"
            Case "3005"
                RtnValue = "발병일"
            Case "3006"
                RtnValue = "진단일"
            Case "3007"
                RtnValue = "확진검사결과"
            Case "3008"
                RtnValue = "환자분류"
            Case "3009"
                RtnValue = "진단의사성명"
            Case "3010"
                RtnValue = "감염병코드"
            Case "3011"
                RtnValue = "감염병군 코드"
            Case "4001"
                RtnValue = "중복전송여부"
            Case "4002"
                RtnValue = "전화번호(이동 전화번호) 국번체크"
            Case "4003"
                RtnValue = "발병일-발병일<신고일"
            Case "4004"
                RtnValue = "진단일-진단일>발병일"
            Case "4005"
                RtnValue = "진단일-진단일<신고일"
            Case "4006"
                RtnValue = "성별코드"
            Case "4007"
                RtnValue = "사망여부코드"
            Case "4008"
                RtnValue = "신원미상코드"
            Case "4009"
                RtnValue = "거주지불명여부코드"
            Case "4010"
                RtnValue = "입원유형코드"
            Case "4011"
                RtnValue = "확진검사결과"
            Case "4012"
                RtnValue = "환자분류"
            Case "4013"
                RtnValue = "발병일"
            Case "4014"
                RtnValue = "진단일"
            Case "4015"
                RtnValue = "확지검사결과와 환자분류코드"
            Case "4999"
                RtnValue = "기타에러"
            Case "5001"
                RtnValue = "인증정보"
        End Select

        Return RtnValue
    End Function
#End Region

#Region "검체의뢰 오류메시지 에러코드별 에러메시지내용 반환"
    ''' <summary>
    ''' Codes in this table are not contiguous. 4003, 4004, 4006, 4018 and 4019 have no case and
    ''' return "", and 4011 and 4012 both give "발병일자".
    ''' </summary>
    Private Function errorMessageType12(ByVal errorNo As String) As String
        Dim RtnValue As String = ""
        Select Case Trim(errorNo)
            Case "2001"
                RtnValue = "검체의뢰 등록"
            Case "3001"
                RtnValue = "인증정보"
            Case "3002"
                RtnValue = "검사의뢰정보"
            Case "3003"
                RtnValue = "담당의사명"
            Case "3004"
                RtnValue = "담당의사 면허번호"
            Case "3005"
                RtnValue = "환자성명"
            Case "3006"
                RtnValue = "환자성별"
            Case "3007"
                RtnValue = "환자생년월일"
            Case "3008"
                RtnValue = "발병일자"
            Case "3009"
                RtnValue = "환자등록번호"
            Case "3010"
                RtnValue = "검사법"
            Case "3011"
                RtnValue = "검체코드"
            Case "3012"
                RtnValue = "검체채취구분"
            Case "3013"
                RtnValue = "검체채취일자"
            Case "3014"
                RtnValue = "감염병 코드"
            Case "3015"
                RtnValue = "검사기관코드"
            Case "4001"
                RtnValue = "검체코드 중복입력 여부"
            Case "4002"
                RtnValue = "담당의사명"
            Case "4005"
                RtnValue = "검체의뢰정보 일치 여부"
            Case "4007"
                RtnValue = "환자성명"
            Case "4008"
                RtnValue = "환자성별"
            Case "4009"
                RtnValue = "면허번호 숫자체크"
            Case "4010"
                RtnValue = "환자생년월일"
            Case "4011"
                RtnValue = "발병일자"
            Case "4012"
                RtnValue = "발병일자"
            Case "4013"
                RtnValue = "환자등록번호"
            Case "4014"
                RtnValue = "검사법"
            Case "4015"
                RtnValue = "검체코드"
            Case "4016"
                RtnValue = "채취구분"
            Case "4017"
                RtnValue = "채취일자"
            Case "4020"
                RtnValue = "감염병 코드"
            Case "4021"
                RtnValue = "발병일자(발병일자<=채취일자)"
            Case "4022"
                RtnValue = "예방접종여부"
            Case "4023"
                RtnValue = "생년월일(생년월일<=발병일)"
            Case "4024"
                RtnValue = "검사기관코드"
            Case "4025"
                RtnValue = "감별진단여부"
            Case "5001"
                RtnValue = "인증정보"
        End Select

        Return RtnValue
    End Function
#End Region

#Region "병원체 검사결과 신고 오류메시지 에러코드별 에러메시지내용 반환"
    ''' <summary>
    ''' Several labels repeat across codes: 4006 and 4007 both give "환자생년월일", and 4016 and 4017 both
    ''' give "진단일자". Only the code, not the label, distinguishes them.
    ''' </summary>
    Private Function errorMessageType13(ByVal errorNo As String) As String
        Dim RtnValue As String = ""
        Select Case Trim(errorNo)
            Case "2001"
                RtnValue = "병원체 검사결과 신고 등록"
            Case "3001"
                RtnValue = "인증정보"
            Case "3002"
                RtnValue = "요양기관 아이디"
            Case "3003"
                RtnValue = "의뢰기관 담당자(주취의) 성명"
            Case "3004"
                RtnValue = "환성성명"
            Case "3005"
                RtnValue = "환자성별"
            Case "3006"
                RtnValue = "환자생년월일"
            Case "3007"
                RtnValue = "환자등록번호"
            Case "3008"
                RtnValue = "검체종류(유형)"
            Case "3009"
                RtnValue = "검사방법(유형)"
            Case "3010"
                RtnValue = "병원체코드"
            Case "3011"
                RtnValue = "의뢰일자"
            Case "3012"
                RtnValue = "진단일자"
            Case "3013"
                RtnValue = "검사기관 담당자(진단의, 검사자) 성명"
            Case "4001"
                RtnValue = "중복 전송 여부"
            Case "4002"
                RtnValue = "요양기관 아이디"
            Case "4003"
                RtnValue = "의뢰기관 담당자(주취의) 성명"
            Case "4004"
                RtnValue = "환자성명"
            Case "4005"
                RtnValue = "환자성별"
            Case "4006"
                RtnValue = "환자생년월일"
            Case "4007"
                RtnValue = "환자생년월일"
            Case "4008"
                RtnValue = "검체종류(유형)"
            Case "4009"
                RtnValue = "검체종류(유형)"
            Case "4010"
                RtnValue = "검사방법(유형)"
            Case "4011"
                RtnValue = "검사방법(유형)"
            Case "4012"
                RtnValue = "병원체코드"
            Case "4013"
                RtnValue = "의뢰일자"
            Case "4014"
                RtnValue = "의뢰일자"
            Case "4015"
                RtnValue = "의뢰일자(의뢰일<=진단일)"
            Case "4016"
                RtnValue = "진단일자"
            Case "4017"
                RtnValue = "진단일자"
            Case "4018"
                RtnValue = "검사기관 담당자(진단의, 검사자) 성명"
            Case "5001"
                RtnValue = "인증정보"
        End Select

        Return RtnValue
    End Function
#End Region

#Region "표본감시 인플루엔자 오류메시지 에러코드별 에러메시지내용 반환"
    ''' <summary>
    ''' Same codes and labels as errorMessageType22 apart from the 2001 text, so an edit to one
    ''' table does not carry over to the other.
    ''' </summary>
    Private Function errorMessageType21(ByVal errorNo As String) As String
        Dim RtnValue As String = ""
        Select Case Trim(errorNo)
            Case "2001"
                RtnValue = "표본감시 인플루엔자 신고 등록"
            Case "3001"
                RtnValue = "인증정보"
            Case "3002"
                RtnValue = "환자수"
            Case "3003"
                RtnValue = "의심환자수"
            Case "3004"
                RtnValue = "신고일자"
            Case "4001"
                RtnValue = "중복 전송 여부"
            Case "4002"
                RtnValue = "신고기관 여부"
            Case "4003"
                RtnValue = "환자수"
            Case "4004"
                RtnValue = "의심환자수"
            Case "4005"
                RtnValue = "표본감시기관 주"
            Case "4006"
                RtnValue = "신고일자"
            Case "5001"
                RtnValue = "인증정보"
        End Select

        Return RtnValue
    End Function
#End Region

#Region "표본감시 수족구 오류메시지 에러코드별 에러메시지내용 반환"
    ''' <summary>
    ''' Mirrors errorMessageType21 code for code; only the 2001 label names a different report.
    ''' </summary>
    Private Function errorMessageType22(ByVal errorNo As String) As String
        Dim RtnValue As String = ""
        Select Case Trim(errorNo)
            Case "2001"
                RtnValue = "표본감시 수족구 신고 등록"
            Case "3001"
                RtnValue = "인증정보"
            Case "3002"
                RtnValue = "환자수"
            Case "3003"
                RtnValue = "의심환자수"
            Case "3004"
                RtnValue = "신고일자"
            Case "4001"
                RtnValue = "중복 전송 여부"
            Case "4002"
                RtnValue = "신고기관 여부"
            Case "4003"
                RtnValue = "환자수"
            Case "4004"
                RtnValue = "의심환자수"
            Case "4005"
                RtnValue = "표본감시기관 주"
            Case "4006"
                RtnValue = "신고일자"
            Case "5001"
                RtnValue = "인증정보"
        End Select
        Return RtnValue
    End Function
#End Region

#Region "표본감시 안과질환 오류메시지 에러코드별 에러메시지내용 반환"
    ''' <summary>
    ''' Has three count items instead of two, which shifts the date code to 3005 and 4007. The
    ''' reporting-institution check stays at 4002.
    ''' </summary>
    Private Function errorMessageType23(ByVal errorNo As String) As String
        Dim RtnValue As String = ""
        Select Case Trim(errorNo)
            Case "2001"
                RtnValue = "표본감시 안과질환 신고 등록"
            Case "3001"
                RtnValue = "인증정보"
            Case "3002"
                RtnValue = "이상 합계 수"
            Case "3003"
                RtnValue = "유행성각결막염 수"
            Case "3004"
                RtnValue = "급성출혈성결막염 수"
            Case "3005"
                RtnValue = "신고일자"
            Case "4001"
                RtnValue = "중복 전송 여부"
            Case "4002"
                RtnValue = "신고기관 여부"
            Case "4003"
                RtnValue = "이상 합계 수"
            Case "4004"
                RtnValue = "유행성각결막염 수"
            Case "4005"
                RtnValue = "급성출혈성결막염 수"
            Case "4006"
                RtnValue = "표본감시기관 주"
            Case "4007"
                RtnValue = "신고일자"
            Case "5001"
                RtnValue = "인증정보"
        End Select
        Return RtnValue
    End Function
#End Region

#Region "표본감시 장관감염증 오류메시지 에러코드별 에러메시지내용 반환"
    ''' <summary>
    ''' The same code means different items per report type: here 4002 is "환자수", while in
    ''' errorMessageType43 4002 is "신고기관 여부". The infectType passed to errorMessageSeek must
    ''' therefore match the report that produced the code.
    ''' </summary>
    Private Function errorMessageType41(ByVal errorNo As String) As String
        Dim RtnValue As String = ""
        Select Case Trim(errorNo)
            Case "2001"
                RtnValue = "표본감시 장관감염증 신고 등록"
            Case "3001"
                RtnValue = "인증정보"
            Case "3002"
                RtnValue = "환자수"
            Case "3003"
                RtnValue = "신고기준일"
            Case "4001"
                RtnValue = "중복 전송 여부"
            Case "4002"
                RtnValue = "환자수"
            Case "4003"
                RtnValue = "표본감시기관 주"
            Case "4004"
                RtnValue = "신고기준일"
            Case "5001"
                RtnValue = "인증정보"
        End Select
        Return RtnValue
    End Function
#End Region

#Region "표본감시 급성호흡기 감염증 오류메시지 에러코드별 에러메시지내용 반환"
    ''' <summary>
    ''' 3005 to 3009 and 4007 to 4010 cover the deceased-person items. 4006 and 4011 both return
    ''' "신고기준일".
    ''' </summary>
    Private Function errorMessageType42(ByVal errorNo As String) As String
        Dim RtnValue As String = ""
        Select Case Trim(errorNo)
            Case "2001"
                RtnValue = "표본감시 급성호흡기 감염증 신고 등록"
            Case "3001"
                RtnValue = "인증정보"
            Case "3002"
                RtnValue = "환자수"
            Case "3003"
                RtnValue = "외래환자수"
            Case "3004"
                RtnValue = "신고일자"
            Case "3005"
                RtnValue = "사망자명"
            Case "3006"
                RtnValue = "사망자 성별"
            Case "3007"
                RtnValue = "사망자 생년월일"
            Case "3008"
                RtnValue = "사망자 확진일"
            Case "3009"
                RtnValue = "사망자 사망일"
            Case "4001"
                RtnValue = "중복 전송 여부"
            Case "4002"
                RtnValue = "신고기관 여부"
            Case "4003"
                RtnValue = "환자수"
            Case "4004"
                RtnValue = "외래환자수"
            Case "4005"
                RtnValue = "표본감시기관 주"
            Case "4006"
                RtnValue = "신고기준일"
            Case "4007"
                RtnValue = "사망자 생년월일(생년월일<=확진일)"
            Case "4008"
                RtnValue = "사망자 확진일(확진일<=사망일)"
            Case "4009"
                RtnValue = "사망자 사망일(생년월일<=확진일)"
            Case "4010"
                RtnValue = "사망자 성별코드"
            Case "4011"
                RtnValue = "신고기준일"
            Case "5001"
                RtnValue = "인증정보"
        End Select
        Return RtnValue
    End Function
#End Region

#Region "표본감시 엔테로바이러스 감염증 오류메시지 에러코드별 에러메시지내용 반환"
    ''' <summary>
    ''' Same shape as errorMessageType41 plus a 4002 reporting-institution check, which pushes 환자수
    ''' and 신고기준일 to 4003 and 4004.
    ''' </summary>
    Private Function errorMessageType43(ByVal errorNo As String) As String
        Dim RtnValue As String = ""
        Select Case Trim(errorNo)
            Case "2001"
                RtnValue = "표본감시 엔테로바이러스 감염증 신고 등록"
            Case "3001"
                RtnValue = "인증정보"
            Case "3002"
                RtnValue = "환자수"
            Case "3003"
                RtnValue = "신고기준일"
            Case "4001"
                RtnValue = "중복 전송 여부"
            Case "4002"
                RtnValue = "신고기관 여부"
            Case "4003"
                RtnValue = "환자수"
            Case "4004"
                RtnValue = "신고기준일"
            Case "5001"
                RtnValue = "인증정보"
        End Select
        Return RtnValue
    End Function
#End Region

#Region "특수문자 변환(%: %25변환 제외)"
    ''' <summary>
    ''' Returns Nothing, not "", for empty or Nothing input, because VB's = treats Nothing as equal
    ''' to "". Encoding.Default depends on the machine, being the system ANSI code page on .NET
    ''' Framework. So the same non-ASCII text can give different %xx sequences on differently
    ''' configured machines.
    ''' </summary>
    Public Function UrlEncode(ByVal str As String) As String
        Dim encode As System.Text.Encoding
        ' str에 값이 없을경우 
        If str = "" Then Return Nothing
        ' str에 값이 있을경우 
        encode = System.Text.Encoding.Default

        Return UrlEncode(str, encode)

    End Function

    ''' <summary>
    ''' Reads the encoded bytes back as UTF-8. Every byte the encoder emits is ASCII ('+', '%', a
    ''' hex digit or a safe character), so each byte becomes exactly one character.
    ''' </summary>
    Public Function UrlEncode(ByVal str As String, ByVal e As System.Text.Encoding) As String
        If (str = "") Then Return Nothing
        Return System.Text.Encoding.UTF8.GetString(UrlEncodeToBytes(str, e))
    End Function

    ''' <summary>
    ''' Converts the text with the given encoding and encodes the whole array (offset 0, length
    ''' bytes.Length). alwaysCreateReturnValue is False, so text needing no change comes back as
    ''' that same array.
    ''' </summary>
    Public Function UrlEncodeToBytes(ByVal str As String, ByVal e As System.Text.Encoding) As Byte()
        If (str Is Nothing) Then Return Nothing
        Dim bytes As Byte() = e.GetBytes(str)
        Return UrlEncodeBytesToBytesInternal(bytes, 0, bytes.Length, False)
    End Function
    ''' <summary>
    ''' Accepts only ASCII letters, digits and the eight marks ' ( ) * - . _ !. Everything else
    ''' counts as unsafe, including space, '%', '/' and every character from U+0080 up.
    ''' </summary>
    Public Function IsSafe(ByVal ch As Char) As Boolean
        If ((ch >= "a"c AndAlso ch <= "z"c) OrElse (ch >= "A"c AndAlso ch <= "Z"c) OrElse (ch >= "0"c AndAlso ch <= "9"c)) Then Return True
        Select Case ch
            Case "'"c, "("c, ")"c, "*"c, "-"c, "."c, "_"c, "!"c
                Return True
        End Select
        Return False
    End Function
    ''' <summary>
    ''' Works in two passes: the first counts spaces and unsafe bytes to size the output exactly,
    ''' and the second writes it. Each byte is widened with ChrW to U+0000 to U+00FF, so bytes 128
    ''' to 255 never pass IsSafe and always become %xx.
    ''' </summary>
    Public Function UrlEncodeBytesToBytesInternal(ByVal bytes As Byte(), ByVal offset As Integer, ByVal count As Integer, ByVal alwaysCreateReturnValue As Boolean) As Byte()
        Dim spaceCount As Integer = 0
        Dim unsafeCount As Integer = 0
        For i As Integer = 0 To count - 1
            Dim ch As Char = ChrW(bytes(offset + i))
            ' Space is tested before IsSafe here, so a space is counted only in spaceCount and
            ' never adds to the buffer growth.
            If (ch = " "c) Then
                spaceCount += 1
            ElseIf (Not IsSafe(ch)) Then
                unsafeCount += 1
            End If
        Next
        ' When there is nothing to encode and no copy is requested, the input array itself is
        ' returned, so the caller shares it rather than getting a new buffer.
        If ((Not alwaysCreateReturnValue AndAlso (spaceCount = 0)) AndAlso (unsafeCount = 0)) Then Return bytes
        ' A space stays one byte ('+') and each unsafe byte grows from one to three, giving length
        ' count + 2 * unsafeCount. Example: "a b/" (61 20 62 2F) has spaceCount 1 and unsafeCount
        ' 1, so the length is 4 + 2 = 6.
        Dim buffer As Byte() = New Byte(count + (unsafeCount * 2) - 1) {}
        Dim pos As Integer = 0
        For j As Integer = 0 To count - 1
            Dim value As Byte = bytes(offset + j)
            Dim c As Char = ChrW(value)
            If IsSafe(c) Then
                buffer.SetValue(value, pos)
                pos += 1
            ElseIf (c = " "c) Then
                ' 43 is '+'. IsSafe is tested first in this loop, but a space never passes it, so
                ' every space reaches this branch.
                buffer(pos) = 43
                pos += 1
            Else
                ' 37 is '%'. The next two bytes are the high and low four bits of the byte as
                ' lowercase hex, so 0x2F gives "%2f" and the "a b/" example ends as "a+b%2f".
                buffer(pos) = 37
                pos += 1
                buffer(pos) = CByte(AscW(IntToHex(((value >> 4) And 15))))
                pos += 1
                buffer(pos) = CByte(AscW(IntToHex((value And 15))))
                pos += 1
            End If
        Next
        Return buffer
    End Function
    ''' <summary>
    ''' Only defined for 0 to 15, which callers ensure by masking with And 15. Values 0 to 9 add 48
    ''' to reach '0' to '9'; 10 to 15 subtract 10 and add 97 to reach 'a' to 'f', for example 11
    ''' gives 98, which is 'b'.
    ''' </summary>
    Public Function IntToHex(ByVal n As Int32) As Char
        If (n <= 9) Then Return ChrW((n + 48))
        Return ChrW(((n - 10) + 97))
    End Function
#End Region


#Region "환자기본정보 자료구조"
    ''' <summary>
    ''' Every member also appears in infectListRecord, except that the doctor members are named
    ''' doctorName and doctorMeonheo instead of docName and docMeonheo. Copying between the two
    ''' layouts has to pair those names by hand, and Auto, Status and the Check members have no
    ''' counterpart here.
    ''' </summary>
    Public Structure patientInfoRecord
        Dim OGCR As String
        Dim Saup As String          ' 사업자번호
        Dim Weibgu As String        ' 의료재활기관명
        Dim Chart As String         ' 환자 등록 번호
        Dim Yuhyung As String       ' 진단명
        Dim Jinchal As String       ' 퇴원과
        Dim Ymd As String           ' 진찰일
        Dim Suname As String        ' 환자명
        Dim Piboname As String      ' 환자 보호자명
        Dim Jumin As String         ' 주민등록번호
        Dim Sex As String           ' 환자 성별
        Dim birthDay As String      ' 생년월일
        Dim Tel As String           ' 환자 전화번호
        Dim hpTel As String         ' 환자 핸드폰번호
        Dim Post As String          ' 환자 우편번호
        Dim Juso As String          ' 환자 주소
        Dim Bunji As String         ' 환자 상세주소
        Dim Yoyangkiho As String    ' 요양기관기호
        Dim Wekuk As String         ' 환자 외국여부
        Dim doctorName As String    ' 담당의사명
        Dim infectGubun As String   ' 감염명 구분
        Dim infectCode As String    ' 감염명 코드
        Dim infectName As String    ' 감염병명
        Dim doctorMeonheo As String ' 담당의사 면허번호
    End Structure
#End Region

End Module
