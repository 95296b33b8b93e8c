''' <summary>
''' InfectModel only groups two nested structures. Both begin with the same six credential,
''' correction and response fields, so a change to that set should be made in both.
''' </summary>
Public Class InfectModel
    '감염병 원인체 신고 하기 위한 유니폼 구조체
    Public Structure Pathogen
        Dim certKeyVl       As String
        Dim certPswdVl      As String
        Dim crltnYn         As String   '정정여부  ‘Y’,’y’,’N’,’n’중에 하나만 가능
        Dim rspnsMsgTypeCd  As String
        Dim hsptlDevBizPicNm As String
        Dim hsptlDevKndNm   As String
        Dim instfrfrId      As String   '기관식별번호
        Dim instfrfrPicNm   As String   '기관 담당자 명
        Dim ptntNm          As String   '환자 성명'
        Dim ptntBrthYmd     As String   '환자 생년월일'
        Dim ptntGndrCd      As String   '환자 성별코드'
        Dim ptntRgstno      As String   '환자 등록번호'
        Dim clncDeptNm      As String   '임상진료과명'
        Dim spcmnCdListNm   As String   '검체코드리스트명'
        Dim spcmnEtcNm      As String   '검체 기타종류명'

        Dim exmntnCdListNm  As String   '검사코드리스트명'
        Dim dtlExmntnCdListNm   As String   '세부검사코드리스트명'
        Dim exmntnEtcNm     As String   '검사 기타종류명'
        Dim pthgnCd         As String   '병원체코드'
        Dim rqstYmd         As String   '병원체의뢰날짜'
        Dim dgnsTmd         As String   '진단시각'
        Dim rmrkCn          As String   '비고내용'
        Dim inisCd          As String   '검체구분'
        Dim inisPicNm       As String   '검체구분 담당자 명'
        Dim infectCode      As String   '신고번호
    End Structure

    '감염병 발생 신고 하기 위한 유니폼 구조체
    Public Structure Occurrence
        Dim certKeyVl As String
        Dim certPswdVl As String
        Dim crltnYn As String   '정정여부  ‘Y’,’y’,’N’,’n’중에 하나만 가능
        Dim rspnsMsgTypeCd As String
        Dim hsptlDevBizPicNm As String
        Dim hsptlDevKndNm As String
        Dim ptntNm As String   '환자 성명'
        Dim idntUnknwnYn As String   '환자 동일인 확인 불가 여부 [N, Y]'
        Dim ptntTelno As String   '환자 전화번호'
        Dim ptrcrNm As String   '보호자명'
        Dim prtcrTelno As String   '보호자 전화번호'
        Dim ptntFrgnrYn As String   '환자 외국인 여부 [N, Y]'
        Dim ptntNtnCd As String   '환자 국적코드'
        Dim ptntRrnoYn As String   '환자 주민번호 소지여부 [N, Y]'
        Dim ptntRrno As String   '환자 주민번호'
        Dim ptntPno As String   '환자 여권'
        Dim ptntGndrCd As String   '환자 성별코드'
        Dim ptntAgeVl As String   '환자 나이'
        Dim ptntCrCd As String   '환자 국내체류 관계코드 [01:긴급피난, 02:내국인, 03:내국동포, 11:아포스티유, 12:유학생, 13:새터민, 14:다문화결혼이민, 15:향후사용, 16:관광통과, 21:영주권자, 22:통상, 23:국제기구직원, 24:QR, 25:취업, 26:방문취업, 27:일시방문비취업, 28:사업투자경영, 29:선원,항해자, 30:계절근로, 31:방문동거, 32:재외동포, 40:교육, 41:연구, 42:유학, 43:기업투자, 44:전문인력, 45:주재원, 46:선교, 47:미군, 50:방문, 51:단수비자, UU:미확인/불명확]'
        Dim ptntRnZip As String   '환자 도로명 우편번호'
        Dim ptntRnAddr As String   '환자 도로명 주소'
        Dim ptntRnDaddr As String   '환자 도로명 상세 주소'
        Dim ptntBldgMngNo As String   '환자건물도로명코드'
        Dim rsdncIndstnctYn As String   '다세대 다가구 여부 [Y : 다세대 다가구 기타 인원정보 확인 필요, N : 인원정보 확인 불필요]'
        Dim ptntDthCd As String   '환자사망여부코드'
        Dim icdCd As String   '국제질병사인분류코드'
        Dim icdSmptmSignCn As String   '국제질병사인분류코드 증상 내용
        Dim ptntClsfCd As String  '환자분류코드
        Dim dgnsYmd As String   '진단일자'
        Dim dbtSmptmCd As String   '의심증상여부코드'
        Dim onstYmd As String   '발병일자'
        Dim dgnsInspExctnCd As String   '진단검사시행코드'
        Dim rmrkCn As String   '비고내용'
        Dim invrYn As String   '해외유입여부 [Y/N/U/정보없음/확인불능]'
        Dim dclrInstId As String   '신고기관식별번호'
        Dim dclrInstDgnsDrNm As String   '신고기관 의사명'

        Dim csdth1Cn As String      '원인(코드)
        Dim csdth2Cn As String      '원인(코드)
        Dim csdth3Cn As String      '원인(코드)
        Dim csdth4Cn As String      '원인(코드)
        Dim srvlPerd1Cn As String      '치료 기간(1~365로 입력)
        Dim srvlPerd2Cn As String      '치료 기간(1~365로 입력)
        Dim srvlPerd3Cn As String      '치료 기간(1~365로 입력)
        Dim srvlPerd4Cn As String      '치료 기간(1~365로 입력)
        Dim bodyStnCn As String   '검안 상세 소견(request로 구분)
        Dim srgrOpnCn As String   '수술 내용(request로 구분)
        Dim atstnOpnCn As String   '검안서 상세 소견(request로 구분)
        Dim dthYmd As String   '사망일자
    End Structure
End Class
