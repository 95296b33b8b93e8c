' Provides a picker in which the user chooses a pathogen, an examination method and a specimen
' from three spreadsheet lists on separate tabs, each filled from the infectbase table by ib_index
' "01", "02" or "03". Changing tabs, which focusing any tab's text boxes also does, reloads that
' tab's list through ListLoad. Double-clicking a row copies its code and name into the text boxes.
' btnSend checks all three choices and any required free text, then copies them into the Friend
' fields and sets SendTrue before closing. Any other close leaves SendTrue False, so FormClosed
' sets CancelBool.
Imports cspCalculateStructure.clsVar
Imports cspModCommon.modCommon
Imports cspModComSpread.modComSpread

Public Class frmPtgSearch
    ''' <summary>
    ''' Each sheet property reads ActiveSheet on every access rather than caching it, so it returns
    ''' whatever sheet the spread currently has active.
    ''' </summary>
    Private ReadOnly Property ptgSheet As FarPoint.Win.Spread.SheetView
        Get
            Return sprPtg.ActiveSheet()
        End Get
    End Property
    Private ReadOnly Property exmSheet As FarPoint.Win.Spread.SheetView
        Get
            Return sprExm.ActiveSheet()
        End Get
    End Property
    Private ReadOnly Property spcSheet As FarPoint.Win.Spread.SheetView
        Get
            Return sprSpc.ActiveSheet()
        End Get
    End Property
    ''' <summary>
    ''' pCode is read by ListLoad as a code prefix that narrows the pathogen list. The fields below
    ''' it are outputs that only btnSend_Click assigns.
    ''' </summary>
    Friend pCode As String
    Friend PtgCode As String
    Friend ExmCode As String
    Friend ExmEtc As String
    Friend spcCode As String
    Friend spcEtc As String

    'Cancel Bool
    Friend CancelBool As Boolean

    'SendBtn Click?
    Friend SendTrue As Boolean


    Public Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()
        SpreadSetCursor(Me)
    End Sub

    Private Sub frmPtgSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        xTab.SelectedTabPageIndex = 0
        ' The list is also loaded directly here, because the tab handler loads a list only when
        ' the selected page actually changes.
        ListLoad("01")



    End Sub
    ''' <summary>
    ''' Gubun picks both the ib_index filter and the target sheet. Only Gubun "01" is narrowed by
    ''' pCode, and AllSearch skips that narrowing.
    ''' </summary>
    Private Sub ListLoad(Gubun As String, Optional AllSearch As Boolean = False)


        Dim sql As String = $" SELECT * FROM infectbase WHERE ib_index = '{Gubun}' "

        If AllSearch = True Then
        Else
            If Gubun = "01" Then
                ' Backslashes and single quotes in pCode are doubled before it goes into the LIKE
                ' literal. For example, pCode "A1" gives ib_code like 'A1%', which matches every
                ' code starting with A1.
                sql += $" AND ib_code like '{Replace(Replace(pCode, "\", "\\"), "'", "''")}%' "
            End If
        End If

        Dim dt As DataTable = My_SELECT(myCon, sql, WSREC.DBDir)

        ' row is the sheet row to write next, starting at 0. It advances only when a row is
        ' actually written.
        Dim row As Integer

        ' An empty result clears only the pathogen sheet. The examination and specimen sheets keep
        ' whatever rows they already held.
        If dt.Rows.Count = 0 Then
            ' An empty pathogen search clears the old list, so nothing stale can be picked.
            If Gubun = "01" Then ptgSheet.RowCount = 0
            Exit Sub
        End If

        Select Case Gubun
            Case "01"

                With ptgSheet
                    ' Setting RowCount to 0 first discards old cells, so no rows from the previous
                    ' load survive.
                    .RowCount = 0
                    .RowCount = dt.Rows.Count

                    For Each dr As DataRow In dt.Rows
                        CellX(ptgSheet, row, "구분").Value = dr("ib_subjectname")
                        CellX(ptgSheet, row, "코드").Value = dr("ib_code")
                        CellX(ptgSheet, row, "한글명").Value = dr("ib_korname")
                        CellX(ptgSheet, row, "영문명").Value = dr("ib_engname")
                        row += 1
                    Next
                End With
            Case "02"
                With exmSheet
                    .RowCount = 0
                    .RowCount = dt.Rows.Count

                    For Each dr As DataRow In dt.Rows
                        ' Two-character codes other than "09" are category rows. They are skipped,
                        ' and RowCount shrinks by one for each, so the sheet ends with exactly the
                        ' rows written. For example, codes "01", "0101", "0102" give RowCount 3,
                        ' then 2, with rows 0 and 1 filled. "09" itself stays as a selectable row.
                        If Len(dr("ib_code")) = 2 AndAlso dr("ib_code") <> "09" Then
                            .RowCount -= 1
                        Else
                            ' The label comes from the first two characters of the code. A prefix
                            ' outside 01–09 leaves 구분 empty.
                            Select Case Strings.Left(dr("ib_code"), 2)
                                Case "01"
                                    CellX(exmSheet, row, "구분").Value = "배양검사"
                                Case "02"
                                    CellX(exmSheet, row, "구분").Value = "유전자 검출검사"
                                Case "03"
                                    CellX(exmSheet, row, "구분").Value = "항체 검출검사"
                                Case "04"
                                    CellX(exmSheet, row, "구분").Value = "항원 검출검사"
                                Case "05"
                                    CellX(exmSheet, row, "구분").Value = "현미경검사"
                                Case "06"
                                    CellX(exmSheet, row, "구분").Value = "항생제 감수성 검사"
                                Case "07"
                                    CellX(exmSheet, row, "구분").Value = "독소 검출 검사"
                                Case "08"
                                    CellX(exmSheet, row, "구분").Value = "HIV 검출검사"
                                Case "09"
                                    CellX(exmSheet, row, "구분").Value = "기타(서술형)"
                            End Select
                            CellX(exmSheet, row, "코드").Value = dr("ib_code")
                            CellX(exmSheet, row, "검사명").Value = dr("ib_korname")
                            row += 1
                        End If

                    Next
                End With
            Case "03"
                With spcSheet
                    .RowCount = 0
                    .RowCount = dt.Rows.Count

                    For Each dr As DataRow In dt.Rows
                        ' The specimen sheet shows both the raw ib_subject and its ib_subjectname.
                        CellX(spcSheet, row, "구분").Value = dr("ib_subject")
                        CellX(spcSheet, row, "구분명").Value = dr("ib_subjectname")
                        CellX(spcSheet, row, "코드").Value = dr("ib_code")
                        CellX(spcSheet, row, "한글명").Value = dr("ib_korname")
                        CellX(spcSheet, row, "영문명").Value = dr("ib_engname")
                        row += 1
                    Next
                End With
        End Select


    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Init()
    End Sub
    ''' <summary>
    ''' Clears every text box and returns to the first tab. It leaves the Enabled state of the
    ''' free-text boxes, the output fields and the flags unchanged.
    ''' </summary>
    Private Sub Init()
        xTab.SelectedTabPageIndex = 0

        txtPtgCode.Text = ""
        txtPtgName.Text = ""
        txtExmCode.Text = ""
        txtExmName.Text = ""
        txtExmEtc.Text = ""
        txtSpcCode.Text = ""
        txtSpcName.Text = ""
        txtSpcEtc.Text = ""

    End Sub

    ''' <summary>
    ''' Focusing any box of a group switches to its tab, and the tab change then reloads that tab's
    ''' list from the database.
    ''' </summary>
    Private Sub txtPtgCode_Focus(sender As Object, e As EventArgs) Handles txtPtgCode.GotFocus, txtPtgName.GotFocus
        xTab.SelectedTabPageIndex = 0
    End Sub

    Private Sub txtExmCode_Focus(sender As Object, e As EventArgs) Handles txtExmCode.GotFocus, txtExmName.GotFocus, txtExmEtc.GotFocus
        xTab.SelectedTabPageIndex = 1
    End Sub

    Private Sub txtSpcCode_focus(sender As Object, e As EventArgs) Handles txtSpcCode.GotFocus, txtSpcName.GotFocus, txtSpcEtc.GotFocus
        xTab.SelectedTabPageIndex = 2
    End Sub

    Private Sub xTab_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xTab.SelectedPageChanged
        ' Every switch reloads the list and unchecks chkPtgAll. If the box was checked, unchecking
        ' it raises chkPtgAll_CheckedChanged, which loads the filtered pathogen list once more.
        Select Case xTab.SelectedTabPageIndex
            Case 0
                ListLoad("01")
                chkPtgAll.Visible = True
                chkPtgAll.Checked = False
            Case 1
                ListLoad("02")
                chkPtgAll.Visible = False
                chkPtgAll.Checked = False
            Case 2
                ListLoad("03")
                chkPtgAll.Visible = False
                chkPtgAll.Checked = False
        End Select
    End Sub

    Private Sub sprPtg_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprPtg.CellDoubleClick
        With ptgSheet
            txtPtgCode.Text = CellX(ptgSheet, e.Row, "코드").Value
            txtPtgName.Text = CellX(ptgSheet, e.Row, "한글명").Value
        End With
    End Sub

    Private Sub sprExm_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprExm.CellDoubleClick
        With exmSheet
            txtExmCode.Text = CellX(exmSheet, e.Row, "코드").Value
            txtExmName.Text = CellX(exmSheet, e.Row, "검사명").Value
            ' Any code starting with "09" is treated as "other". It enables the free-text box and
            ' moves focus there. Every other choice disables that box and clears it, so the free
            ' text stays empty for non-other methods.
            If Strings.Left(CellX(exmSheet, e.Row, "코드").Value, 2) = "09" Then
                txtExmEtc.Enabled = True
                txtExmEtc.Select()
            Else
                txtExmEtc.Enabled = False
                txtExmEtc.Text = ""
            End If
        End With
    End Sub

    Private Sub sprSpc_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprSpc.CellDoubleClick
        With spcSheet

            txtSpcCode.Text = CellX(spcSheet, e.Row, "코드").Value
            txtSpcName.Text = CellX(spcSheet, e.Row, "한글명").Value
            ' Only the exact specimen code "9901" enables the specimen free-text box.
            If CellX(spcSheet, e.Row, "코드").Value = "9901" Then
                txtSpcEtc.Enabled = True
                txtSpcEtc.Select()
            Else
                txtSpcEtc.Enabled = False
                txtSpcEtc.Text = ""
            End If
        End With
    End Sub

    Private Sub btnCancelPtg_Click(sender As Object, e As EventArgs) Handles btnCancelPtg.Click
        txtPtgCode.Text = ""
        txtPtgName.Text = ""
        xTab.SelectedTabPageIndex = 0
    End Sub

    Private Sub btnCancelExm_Click(sender As Object, e As EventArgs) Handles btnCancelExm.Click
        txtExmCode.Text = ""
        txtExmName.Text = ""
        xTab.SelectedTabPageIndex = 1
    End Sub

    ''' <summary>
    ''' These buttons clear only the free text and leave the box's Enabled state as it was.
    ''' </summary>
    Private Sub btnCancelExmEtc_Click(sender As Object, e As EventArgs) Handles btnCancelExmEtc.Click
        txtExmEtc.Text = ""
        xTab.SelectedTabPageIndex = 1
    End Sub

    Private Sub btnCancelSpc_Click(sender As Object, e As EventArgs) Handles btnCancelSpc.Click
        txtSpcCode.Text = ""
        txtSpcName.Text = ""
        xTab.SelectedTabPageIndex = 2
    End Sub

    Private Sub btnCancelSpcEtc_Click(sender As Object, e As EventArgs) Handles btnCancelSpcEtc.Click
        txtSpcEtc.Text = ""
        xTab.SelectedTabPageIndex = 2
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' FormClosed would also set this flag, since SendTrue is still False at this point.
        CancelBool = True
        Me.Close()
    End Sub

    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        ' The checks run in a fixed order: pathogen, examination and specimen first, then the free
        ' text. The first failure shows a message, focuses the matching box and stops without
        ' closing the form.
        If txtPtgCode.Text = "" Then
            Msg("병원체코드를 선택하세요!", MessageBoxButtons.OK, 1, "")
            xTab.SelectedTabPageIndex = 0
            txtPtgCode.Select()
            Exit Sub
        End If
        If txtExmCode.Text = "" Then
            Msg("검사법코드를 선택하세요!", MessageBoxButtons.OK, 1, "")
            xTab.SelectedTabPageIndex = 1
            txtExmCode.Select()
            Exit Sub
        End If
        If txtSpcCode.Text = "" Then
            Msg("검체코드를 선택하세요!", MessageBoxButtons.OK, 1, "")
            xTab.SelectedTabPageIndex = 2
            txtSpcCode.Select()
            Exit Sub
        End If
        ' Here only the exact code "09" requires free text, although the double-click handler
        ' enables the box for any code starting with "09".
        If txtExmCode.Text = "09" And txtExmEtc.Text = "" Then
            Msg("검사법이 기타인 경우 검사법 기타명을 입력해야 합니다!", MessageBoxButtons.OK, 1, "")
            txtExmEtc.Select()
            Exit Sub
        End If
        If txtSpcCode.Text = "9901" And txtSpcEtc.Text = "" Then
            Msg("검체가 기타인 경우 검체 기타명을 입력해야 합니다!", MessageBoxButtons.OK, 1, "")
            txtSpcEtc.Select()
            Exit Sub
        End If

        ' The caller reads these after the form is closed. They are plain string fields, so they
        ' keep their values. They are set only here, after every check has passed.
        PtgCode = txtPtgCode.Text
        ExmCode = txtExmCode.Text
        ExmEtc = txtExmEtc.Text
        spcCode = txtSpcCode.Text
        spcEtc = txtSpcEtc.Text

        ' Setting SendTrue stops FormClosed from setting CancelBool. CancelBool is never reset to
        ' False in this code, so it keeps any earlier value.
        SendTrue = True
        Me.Close()
    End Sub

    Private Sub chkPtgAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkPtgAll.CheckedChanged
        If chkPtgAll.Checked Then
            ' When checked, the list shows all pathogens and ignores pCode. When unchecked, it
            ' goes back to the pCode prefix.
            ListLoad("01", True)
        Else
            ListLoad("01")
        End If
    End Sub

    Private Sub frmPtgSearch_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Every close that did not pass through btnSend, including the window's own close button,
        ' is reported as a cancel.
        If SendTrue = False Then
            CancelBool = True
        End If
    End Sub
End Class
