' Lists the infectious-disease occurrence records from the infectlist table for a date range in a
' spread grid, and opens the management dialog for a chosen record or list. firstSetting picks one
' of two grid layouts. Both loaders query the same rows and fill one grid row per record, and each
' row keeps the record's Auto key in a hidden column. The button handlers read that key back
' through spreadToType, then pass an infectType code and the record through pilR before the
' frmInfectManagement dialog opens. Any dialog already open is closed first, so only one instance
' shows at a time.
Imports System.Text
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.SuperGrid.Style
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports cspModCommon
Imports cspModComSpread
Imports cspModCommon.CsText
Imports cspCalculateStructure.clsCalculateStructure

Partial Public Class frmInfectList
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Returns True on every path. The caller needs no failure handling, but the setup must finish
    ''' before the form is shown, because it fills the grid.
    ''' </summary>
    Public Function firstSetting() As Boolean

        '날짜 초기화
        dtpSymd.Value = Format(Date.Now, "yyyy-MM-dd")
        dtpEymd.Value = Format(Date.Now, "yyyy-MM-dd")
        dtiNsymd.Value = Date.Now
        dtiNeymd.Value = Date.Now

        'spread 수정가능,간편창 Off
        SpreadSetCursor(Me)

        Dim clsInfectManagement As New clsInfectManagement

        ' Runs before either list loads, so the first query sees the records after this update.
        clsInfectManagement.UpdateErrorToDc()

        ' Both sides are fixed-length yyyyMMdd digit strings, so string comparison orders them
        ' like dates. Past the cutoff, the new tab and the sprNewList layout are used, and the old
        ' tabs and extra controls are hidden. Otherwise the older sprList layout loads.
        If Date.Now.ToString("yyyyMMdd") > "20240101" Then
            sTab.SelectedTabIndex = 0
            sTabA.Visible = False
            sTabB.Visible = False
            cmdProliferation.Visible = False
            Line1.Visible = False
            NewListLoad()
        Else
            sTabNew.Visible = False
            Listload()
        End If

        Return True

    End Function

    ''' <summary>
    ''' Loader for the older sprList layout, also run by cmdSeek. Dates are formatted as yyyyMMdd,
    ''' so the string comparison below orders them correctly.
    ''' </summary>
    Private Sub Listload()

        Dim Symd As String = Format(dtpSymd.Value, "yyyyMMdd")
        Dim Eymd As String = Format(dtpEymd.Value, "yyyyMMdd")

        '조회일정자가 종료일자보다 크면 에러메세지를 표시하고 리턴한다.
        If Trim(Symd) > Trim(Eymd) Then
            Msg("시작일자가 종료일자보다 큽니다.!!", MessageBoxButtons.OK, 1, "")
            dtpSymd.Focus()
            Exit Sub
        End If

        Call infectList(Symd, Eymd)

    End Sub

    '20240415 발생일자(ymd)기준으로 jr에서 진료구분을 가져온다.
    Private Function GetJrGubun(ilR As infectListRecord) As String
        GetJrGubun = ""
        Dim num As Integer = Val(ilR.Saup)
        ' Saup indexes WKSREC, so only 1 to 4 are accepted. For example, Saup "5" or an empty Saup
        ' gives num 5 or 0 and returns "".
        If num < 1 OrElse num > 4 Then
            Exit Function
        End If

        ' The kSetup11 flag of that WKSREC entry picks which base directory holds the jr tables.
        ' Saup is then appended, so Saup "2" reads from the base directory plus "2".
        Dim JrDir As String = If(WKSREC(num).kSetup11 = "Y", WSREC.MisDir, WSREC.JinryoDir)
        Dim JrDir2 As String = JrDir & ilR.Saup
        ' The table is chosen per month from the first six characters of Ymd, so a record's jr
        ' data is looked up only in the table for its own month.
        Dim JrTable As String = $"jr{Strings.Left(ilR.Ymd, 6)}"
        If TableExists(JrDir2, JrTable) = False Then Exit Function
        Dim arg As String
        ' Matches the jr row on every identifying field of the record and excludes rows whose
        ' jr_dc is '1'. Null fields are escaped as empty strings so the text stays well formed.
        arg = $" 
AND jr_saup = '{MySqlHelper.EscapeString(If(ilR.Saup, ""))}'
AND jr_chart = '{MySqlHelper.EscapeString(If(ilR.Chart, ""))}'
AND jr_weibgu = '{MySqlHelper.EscapeString(If(ilR.Weibgu, ""))}'
AND jr_yuhyung = '{MySqlHelper.EscapeString(If(ilR.Yuhyung, ""))}'
AND jr_jinchal = '{MySqlHelper.EscapeString(If(ilR.Jinchal, ""))}'
AND jr_ymd = '{MySqlHelper.EscapeString(If(ilR.Ymd, ""))}'
AND jr_dc <> '1' "
        Dim jrR As jrRecord = JrData.GetModel(JrDir2, JrTable, "jr_etc1", arg)
        ' A missing or zero Etc1 gives Nothing instead of "", so the grid cell is left empty.
        If Val(jrR.Etc1) = 0 Then Return Nothing
        ' Weibgu = "1" is passed as a Boolean, so GetJinryoGubun gets the flag plus the Etc1 code.
        Return $"{jrR.Etc1} {GetJinryoGubun(ilR.Weibgu = "1", jrR.Etc1)}"
    End Function

    Private Sub infectList(Symd As String, Eymd As String)

        Dim Qry As String
        Dim rsList As DataTable

        With sprList.Sheets(0)

            ' Cleared first, so an empty result still leaves an empty grid and no rows from an
            ' earlier search.
            .RowCount = 0

            Dim Row As Integer = 0

            ' The three button looks are shared by every row. Setting one on a cell only assigns
            ' the shared instance.
            Dim cellType1 As New ButtonCellType
            Dim cellType2 As New ButtonCellType
            Dim cellType3 As New ButtonCellType
            With cellType1
                .ShadowSize = 1
                .TextColor = Color.White
                .BackgroundStyle = FarPoint.Win.BackStyle.Solid
                .ButtonColor = Color.FromArgb(30, 69, 116)
                .Text = "조회"
            End With

            With cellType2
                .ShadowSize = 1
                .TextColor = Color.White
                .BackgroundStyle = FarPoint.Win.BackStyle.Solid
                .ButtonColor = Color.FromArgb(226, 137, 154)
                .Text = "신고"
            End With

            With cellType3
                .ShadowSize = 1
                .TextColor = Color.White
                .BackgroundStyle = FarPoint.Win.BackStyle.Solid
                .ButtonColor = Color.FromArgb(97, 176, 136)
                .Text = "완료"
            End With

            ' Rows whose il_dc is '1' are left out. Sorting by date, chart, then disease keeps one
            ' patient's entries next to each other within a day.
            Qry = " SELECT * FROM infectlist "
            Qry += " WHERE il_ymd >= '" + Symd + "' "
            Qry += " AND il_ymd <= '" + Eymd + "' "
            Qry += " AND il_dc <> '1' "
            Qry += " ORDER BY il_ymd ASC, il_chart ASC, il_infectgubun ASC, il_infectcode ASC "

            rsList = My_SELECT(myCon, Qry, WSREC.DBDir)

            If rsList.Rows.Count = 0 Then Exit Sub

            For Each tRow As DataRow In rsList.Rows
                ' oilR is a form-level field. After the loop it holds the last row, so the button
                ' handlers reread the clicked row through spreadToType instead of trusting it.
                oilR = ilReadFromDT(tRow)

                .RowCount += 1

                ' Val turns a yyyyMMdd string into a number, and the mask inserts the dashes.
                .Cells(Row, 0).Value = Format(Val(oilR.Ymd), "0000-00-00")    '발생일자
                .Cells(Row, 1).Value = oilR.Chart       '차트번호
                .Cells(Row, 2).Value = oilR.Suname       '수진자명
                .Cells(Row, 3).Value = oilR.Sex             '성
                .Cells(Row, 4).Value = Format(Val(oilR.birthDay), "0000-00-00")     '생년월일
                .Cells(Row, 5).Value = oilR.docName       '담당의사
                .Cells(Row, 6).CellType = cellType1         '정보조회
                .Cells(Row, 7).Value = oilR.infectGubun               '감염병구분
                .Cells(Row, 8).Value = oilR.infectCode               '감염병코드
                .Cells(Row, 9).Value = oilR.infectName               '감염병
                .Cells(Row, 10).CellType = cellType2         '발생신고
                ' Columns 6, 10, 11 and 12 must match the Case values in sprList_ButtonClicked, or
                ' clicks open the wrong dialog.
                .Cells(Row, 11).CellType = cellType2  '병원체 신고

                .Cells(Row, 12).CellType = cellType2  'CT검사요청서

                .Cells(Row, 6).VisualStyles = FarPoint.Win.VisualStyles.On
                .Cells(Row, 10).VisualStyles = FarPoint.Win.VisualStyles.On
                .Cells(Row, 11).VisualStyles = FarPoint.Win.VisualStyles.On
                .Cells(Row, 12).VisualStyles = FarPoint.Win.VisualStyles.On

                ' The care-type column is found by its label, not by a fixed index like the other
                ' columns.
                .Cells(Row, .Columns("진료구분").Index).Value = GetJrGubun(oilR)

                ' Runs after the 신고 buttons are assigned, so a Check flag of "1" replaces that
                ' cell with the 완료 button. Check1 to Check3 map to columns 10 to 12.
                If Trim(oilR.Check1) = "1" Then
                    .Cells(Row, 10).CellType = cellType3
                End If
                If Trim(oilR.Check2) = "1" Then
                    .Cells(Row, 11).CellType = cellType3
                End If
                If Trim(oilR.Check3) = "1" Then
                    .Cells(Row, 12).CellType = cellType3
                End If
                ' Column 13 stores the record key, and spreadToType reads it by the label "Auto".
                ' That column must carry the label for the row buttons to work.
                .Cells(Row, 13).Value = oilR.Auto
                Row += 1
            Next

            rsList = Nothing

        End With

    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' The three list buttons open the management dialog in list mode with types 11, 12 and 13.
    ''' These are the same codes the row buttons pass for occurrence, pathogen and column-12
    ''' reports.
    ''' </summary>
    Private Sub cmdList_Click(sender As Object, e As EventArgs) Handles cmdList.Click

        Call infectListShow("11")

    End Sub

    Private Sub cmdSRList_Click(sender As Object, e As EventArgs) Handles cmdSRList.Click

        Call infectListShow("12")

    End Sub

    Private Sub cmdIRList_Click(sender As Object, e As EventArgs) Handles cmdIRList.Click

        Call infectListShow("13")

    End Sub

    ''' <summary>
    ''' Closes any open dialog and clears pilR before setup, so list mode never inherits a record
    ''' picked earlier.
    ''' </summary>
    Private Sub infectListShow(Optional infectType As String = Nothing)

        If FormActing("frmInfectManagement") = True Then
            frmInfectManagement.Close()
        End If

        '레코드 초기화
        ilRecordClear(pilR)

        With frmInfectManagement

            .infectType = infectType

            If .firstSettingOnList() Then .ShowDialog()
        End With

    End Sub

    Private Sub cmdInfectInfo_Click(sender As Object, e As EventArgs) Handles cmdInfectInfo.Click

        Call infectInfoShow("00", "index")


    End Sub

    ''' <summary>
    ''' A blank infectCode does nothing. The dialog opens with type "00", today's yyyyMMdd date and
    ''' the given disease, for example "00"/"index" from the info button.
    ''' </summary>
    Private Sub infectInfoShow(infectGubun As String, Optional infectCode As String = Nothing)

        Dim oyyyymmdd As String = Format(Date.Now, "yyyyMMdd")

        If Trim(infectCode) <> "" Then

            If FormActing("frminfectManagement") = True Then
                frminfectManagement.Close()
            End If

            With frmInfectManagement

                .infectType = "00"

                If .firstSettingOnInfo(infectGubun, infectCode, oyyyymmdd) Then .ShowDialog()
            End With

        End If

    End Sub

    Private Sub cmdSeek_Click(sender As Object, e As EventArgs) Handles cmdSeek.Click

        Call Listload()

    End Sub

    Private Sub btnSeek_Click(sender As Object, e As EventArgs) Handles btnSeek.Click

        Call NewListLoad()

    End Sub

    ''' <summary>
    ''' Options 01 to 03 hide the list button, and options 04 to 06 show it. Only the last three
    ''' groups offer the list view.
    ''' </summary>
    Private Sub optSpecimen01_CheckedChanged(sender As Object, e As EventArgs) Handles optSpecimen01.CheckedChanged, optSpecimen02.CheckedChanged, optSpecimen03.CheckedChanged

        cmdSendList.Visible = False

    End Sub

    Private Sub optSpecimen04_CheckedChanged(sender As Object, e As EventArgs) Handles optSpecimen04.CheckedChanged, optSpecimen05.CheckedChanged, optSpecimen06.CheckedChanged

        cmdSendList.Visible = True

    End Sub

    ''' <summary>
    ''' Returns False when the row's Auto cell is empty, non-numeric or zero, or when no record is
    ''' found for that key. Otherwise oilR is filled from the database and then given the patient's
    ''' Jumin looked up by chart number.
    ''' </summary>
    Private Function spreadToType(spr As FpSpread, Row As Integer, ByRef oilR As infectListRecord) As Boolean

        Dim mAuto As Double

        With spr.Sheets(0)

            If IsNumeric(CellX(spr.Sheets(0), Row, "Auto").Value) Then mAuto = CDec(CellX(spr.Sheets(0), Row, "Auto").Value)

            '레코드 읽기
            If mAuto = 0 Then
                spreadToType = False
            ElseIf Not ilReadFromAuto(mAuto, oilR) Then
                spreadToType = False
            Else
                '주민번호 찾기
                oilR.Jumin = wjJuminSeek(oilR.Chart, "")
                spreadToType = True
            End If

        End With

    End Function

    ''' <summary>
    ''' Order matters here. The open dialog is closed, pilR is cleared, and then the selected record
    ''' is copied into pilR before the dialog's firstSetting runs.
    ''' </summary>
    Private Sub infectShow(infectType As String, ByRef oilR As infectListRecord)

        '중복으로 열려 있을 때 처리

        If FormActing("frmInfectManagement") = True Then
            frmInfectManagement.Close()
        End If

        '레코드 초기화
        ilRecordClear(pilR)
        pilR = oilR

        With frmInfectManagement

            .infectType = infectType

            If .firstSetting() Then .ShowDialog()
        End With

    End Sub

    Private Sub cmdSend_Click(sender As Object, e As EventArgs) Handles cmdSend.Click

        Dim infectType As String = ""

        ' Each specimen option maps to a fixed type code: 01 to 03 give 21 to 23, and 04 to 06
        ' give 41 to 43. With none checked, nothing opens.
        If optSpecimen01.Checked = True Then
            infectType = "21"

        ElseIf optSpecimen02.Checked = True Then
            infectType = "22"

        ElseIf optSpecimen03.Checked = True Then
            infectType = "23"

        ElseIf optSpecimen04.Checked = True Then
            infectType = "41"

        ElseIf optSpecimen05.Checked = True Then
            infectType = "42"

        ElseIf optSpecimen06.Checked = True Then
            infectType = "43"

        Else
            Exit Sub
        End If

        Call infectSpecimentShow(infectType)

    End Sub

    ''' <summary>
    ''' Same option-to-code mapping as cmdSend. The only difference is that True is passed, so the
    ''' dialog opens in list mode.
    ''' </summary>
    Private Sub cmdSendList_Click(sender As Object, e As EventArgs) Handles cmdSendList.Click
        Dim infectType As String = ""

        If optSpecimen01.Checked = True Then
            infectType = "21"

        ElseIf optSpecimen02.Checked = True Then
            infectType = "22"

        ElseIf optSpecimen03.Checked = True Then
            infectType = "23"

        ElseIf optSpecimen04.Checked = True Then
            infectType = "41"

        ElseIf optSpecimen05.Checked = True Then
            infectType = "42"

        ElseIf optSpecimen06.Checked = True Then
            infectType = "43"

        Else
            Exit Sub
        End If

        Call infectSpecimentShow(infectType, True)

    End Sub

    ''' <summary>
    ''' The dialog gets the type and the list-mode flag before firstsettingOnSpeciment runs. It
    ''' opens only if that setup returns True.
    ''' </summary>
    Private Sub infectSpecimentShow(infectType As String, Optional infectListShow As Boolean = Nothing)

        '중복으로 열려 있을 때 처리
        If FormActing("frmInfectManagement") = True Then
            frmInfectManagement.Close()
        End If


        '레코드 초기화
        ilRecordClear(pilR)

        With frmInfectManagement

            .infectType = infectType
            .infectListShow = infectListShow

            If .firstsettingOnSpeciment() Then .ShowDialog()
        End With

    End Sub

    Private Sub cmdProliferation_Click(sender As Object, e As EventArgs) Handles cmdProliferation.Click
        ' http is declared without a type and created through COM, so its members are resolved at
        ' run time.
        Dim http
        Dim parameter As String
        Dim respText As String
        Dim returnCode As String
        Dim ispR As New infectionSpecimenRecord

        ispRecordClear(ispR)
        ' Mid is 1-based, so the value starts at the fifth character of YoungsuPrtProg. For
        ' example, "ABCD12345" gives "12345".
        ispR.OGCR = Trim(Mid(WSREC.YoungsuPrtProg, 5))
        ispR.DPLCT_AT = "1"
        ispR.RSPNS_MSSAGE_TY = "0"
        ' The software labels are URL-encoded as UTF-8 because the body is sent as
        ' application/x-www-form-urlencoded.
        ispR.hsptl_Swbser = UrlEncode("예시소프트", Encoding.UTF8)
        ispR.hsptl_Swknd = UrlEncode("New예시", Encoding.UTF8)
        ' Every agree_fn_* flag is sent as Y, along with ogcr and the two encoded labels.
        parameter = "&ogcr=" & ispR.OGCR & "&agree_fn_icd=Y&agree_fn_pthgogan=Y&agree_fn_pi=Y&agree_fn_iss=Y&agree_fn_dbdoc=Y&hsptl_swbser=" & ispR.hsptl_Swbser & "&hsptl_swknd=" & ispR.hsptl_Swknd
        http = CreateObject("Winhttp.WinHttpRequest.5.1")
        With http
            .Open("POST", "https://152.99.73.139:8443/indigo/InsttSttmt")
            .setRequestHeader("Content-Type", "application/x-www-form-urlencoded")
            ' send blocks until the server answers, so the response can be read right after.
            .send(parameter)
        End With
        ' The raw response bytes are decoded as UTF-8 before the <code> element is pulled out.
        respText = Encoding.UTF8.GetString(http.responseBody)
        http = Nothing
        returnCode = xmlValueSeek(respText, "<code>", "</code>")
        ' Only code 201 counts as success. Any other code, including an empty one, shows the code
        ' and the full response text.
        Select Case Trim(returnCode)
            Case "201"
                Msg("확산정보수집이 완료되었습니다.!!", MessageBoxButtons.OK, 1, "")
                Exit Sub
            Case Else
                Msg("확산정보수집이 실패하였습니다.!!" & vbCrLf & "오류코드 : " & returnCode & "(" & respText & ")", MessageBoxButtons.OK, 1, "")
                Exit Sub
        End Select
    End Sub

    Private Sub sprList_CellClick(sender As Object, e As CellClickEventArgs) Handles sprList.CellClick
        ' Only header clicks are handled. A left click sorts by that column, and a right click
        ' opens the search popup for it.
        If e.ColumnHeader Then
            Select Case e.Button
                Case System.Windows.Forms.MouseButtons.Left
                    SpreadSort(sprList, e)
                Case System.Windows.Forms.MouseButtons.Right
                    SprSearchShow(sprList, sprList.ActiveSheetIndex, e.Column, 0)
            End Select
        End If
    End Sub

    Private Sub sprList_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles sprList.ButtonClicked

        With sprList.ActiveSheet

            ' The column decides the action. Column 6 opens the disease info, and columns 10, 11
            ' and 12 open reports of type 11, 12 and 13. Each first reloads the clicked row into
            ' oilR and does nothing if that fails.
            Select Case .ActiveColumnIndex

                Case 6

                    '발생리스트 레코드 읽기
                    If spreadToType(sprList, .ActiveRowIndex, oilR) Then
                        Call infectInfoShow(oilR.infectGubun, oilR.infectCode)
                    End If
                Case 10      '발생신고

                    '발생리스트 레코드 읽기
                    If spreadToType(sprList, .ActiveRowIndex, oilR) Then
                        Call infectShow("11", oilR)
                    End If

                Case 11      '병원체신고

                    '발생리스트 레코드 읽기  

                    If spreadToType(sprList, .ActiveRowIndex, oilR) Then
                        Call infectShow("12", oilR)
                    End If

                Case 12
                    If spreadToType(sprList, .ActiveRowIndex, oilR) Then
                        Call infectShow("13", oilR)
                    End If

            End Select
        End With


    End Sub

    ''' <summary>
    ''' Same date check as Listload, but it reads the new layout's date pickers and fills
    ''' sprNewList.
    ''' </summary>
    Private Sub NewListLoad()

        Dim Symd As String = Format(dtiNsymd.Value, "yyyyMMdd")
        Dim Eymd As String = Format(dtiNeymd.Value, "yyyyMMdd")

        '조회일정자가 종료일자보다 크면 에러메세지를 표시하고 리턴한다.
        If Trim(Symd) > Trim(Eymd) Then
            Msg("시작일자가 종료일자보다 큽니다.!!", MessageBoxButtons.OK, 1, "")
            dtiNsymd.Focus()
            Exit Sub
        End If

        Call NewInfectList(Symd, Eymd)

    End Sub

    Private Sub NewInfectList(Symd As String, Eymd As String)

        Dim Qry As String
        Dim rsList As DataTable

        With sprNewList.Sheets(0)

            .RowCount = 0

            Dim Row As Integer = 0

            Dim cellType1 As New ButtonCellType
            Dim cellType2 As New ButtonCellType
            Dim cellType3 As New ButtonCellType
            
            With cellType1
                .ShadowSize = 1
                .TextColor = Color.White
                .BackgroundStyle = FarPoint.Win.BackStyle.Solid
                .ButtonColor = Color.FromArgb(30, 69, 116)
                .Text = "조회"
            End With

            With cellType2
                .ShadowSize = 1
                .TextColor = Color.White
                .BackgroundStyle = FarPoint.Win.BackStyle.Solid
                .ButtonColor = Color.FromArgb(226, 137, 154)
                .Text = "신고"
            End With

            With cellType3
                .ShadowSize = 1
                .TextColor = Color.White
                .BackgroundStyle = FarPoint.Win.BackStyle.Solid
                .ButtonColor = Color.FromArgb(97, 176, 136)
                .Text = "완료"
            End With

            ' Same filter and sort as the older query, built with string interpolation.
            Qry = $" SELECT * FROM infectlist
             WHERE il_ymd >= '{Symd}' AND il_ymd <= '{Eymd}' AND il_dc <> '1' 
             ORDER BY il_ymd ASC, il_chart ASC, il_infectgubun ASC, il_infectcode ASC "

            rsList = My_SELECT(myCon, Qry, WSREC.DBDir)

            If rsList.Rows.Count = 0 Then Exit Sub

            For Each tRow As DataRow In rsList.Rows
                oilR = ilReadFromDT(tRow)

                .RowCount += 1

                ' Every cell is reached by its column label through CellX, so the new layout does
                ' not depend on column order.
                CellX(sprNewList.Sheets(0), Row, "발생일자").Value = Format(Val(oilR.Ymd), "0000-00-00")    '발생일자
                CellX(sprNewList.Sheets(0), Row, "차트번호").Value = oilR.Chart       '차트번호
                CellX(sprNewList.Sheets(0), Row, "수진자명").Value = oilR.Suname       '수진자명

                CellX(sprNewList.Sheets(0), Row, "성").Value = oilR.Sex             '성
                CellX(sprNewList.Sheets(0), Row, "생년월일").Value = Format(Val(oilR.birthDay), "0000-00-00")     '생년월일
                CellX(sprNewList.Sheets(0), Row, "담당의사").Value = oilR.docName       '담당의사

                CellX(sprNewList.Sheets(0), Row, "정보조회").CellType = cellType1         '정보조회
                CellX(sprNewList.Sheets(0), Row, "감염병구분").Value = oilR.infectGubun               '감염병구분
                CellX(sprNewList.Sheets(0), Row, "감염병코드").Value = oilR.infectCode               '감염병코드
                CellX(sprNewList.Sheets(0), Row, "감염병").Value = oilR.infectName               '감염병

                ' The new layout has only the occurrence and pathogen report buttons. Check3 and
                ' the column-12 button are not used here.
                CellX(sprNewList.Sheets(0), Row, "발생신고").CellType = cellType2         '발생신고
                CellX(sprNewList.Sheets(0), Row, "병원체신고").CellType = cellType2  '병원체 신고

                CellX(sprNewList.Sheets(0), Row, "정보조회").VisualStyles = FarPoint.Win.VisualStyles.On
                CellX(sprNewList.Sheets(0), Row, "발생신고").VisualStyles = FarPoint.Win.VisualStyles.On
                CellX(sprNewList.Sheets(0), Row, "병원체신고").VisualStyles = FarPoint.Win.VisualStyles.On

                CellX(sprNewList.Sheets(0), Row, "진료구분").Value = GetJrGubun(oilR)

                ' As in infectList, a Check flag of "1" swaps the 신고 button for the 완료 button.
                If Trim(oilR.Check1) = "1" Then
                    CellX(sprNewList.Sheets(0), Row, "발생신고").CellType = cellType3
                End If
                If Trim(oilR.Check2) = "1" Then
                    CellX(sprNewList.Sheets(0), Row, "병원체신고").CellType = cellType3
                End If
                ' The record key goes into the "Auto" column, which spreadToType reads when a row
                ' is chosen.
                CellX(sprNewList.Sheets(0), Row, "Auto").Value = oilR.Auto
                Row += 1
            Next

            rsList = Nothing

        End With

    End Sub
End Class
