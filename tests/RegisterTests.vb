Imports cspModCommon.modCommon
Imports cspModComSpread.modComSpread
Imports cspVarSetup
Imports FarPoint.Win.Spread

' The register window: opening, searching, deleting, the token, the old tab, sorting and closing.
Public Class RegisterTests
    Inherits WindowTests

    ''' <summary>
    ''' Sets the user record before firstSetting and Show. Part "9" passes the administrator checks
    ''' that Part "1" fails in TokenSiteIsOnlyForTheAdministrator.
    ''' </summary>
    Public Shared Function ShowList(Optional part As String = "9") As frmInfectList
        Dim frm As New frmInfectList
        frm.tUsrR = New clsVarSetup.userRecord With {.Part = part}
        frm.firstSetting()
        frm.Show()
        Return frm
    End Function

    ''' <summary>
    ''' Scans rows by the text of the 차트번호 column and returns -1 when the chart is not listed. Tests
    ''' use that -1 to show that a row was filtered out or removed.
    ''' </summary>
    Public Shared Function RowOf(sheet As SheetView, chart As String) As Integer
        For r As Integer = 0 To sheet.RowCount - 1
            If CellX(sheet, r, "차트번호").Value & "" = chart Then Return r
        Next
        Return -1
    End Function

    ''' <summary>
    ''' With the token pair removed, infectionManagement first shows the token warning and then
    ''' opens the register.
    ''' </summary>
    <Fact> Public Sub OpensOnTodaysEntriesAfterTheTokenWarning()
        SetToken("", "")
        AddEntry("T-TODAY")
        Dim row As Integer = -1, newTab As Boolean
        ' The first scripted answer dismisses the warning. The second step gets the register
        ' window, records what it shows and closes it through cmdExit, so infectionManagement can
        ' return.
        Ui.Script(Answer(), Sub(f)
                                Dim frm = DirectCast(f, frmInfectList)
                                row = RowOf(frm.sprNewList.Sheets(0), "T-TODAY")
                                newTab = frm.sTabNew.Visible AndAlso Not frm.sTabA.Visible
                                frm.cmdExit.PerformClick()
                            End Sub)
        Assert.True(New clsInfectManagement().infectionManagement(myCon, WSREC, New clsVarSetup.userRecord With {.Part = "9"}, ""))
        Assert.Contains("토큰을 발급해주세요", Messages(0))
        Assert.True(row >= 0)
        Assert.True(newTab)
    End Sub

    <Fact> Public Sub SeekShowsTheRangeWithJinryoGubunAndReportState()
        ' T-SEEK1 falls on the search's end day with check1 already set. T-SEEK2 falls on the day
        ' after the end. T-NOJR falls in the earlier month, inside the range.
        AddEntry("T-SEEK1", "20261110", check1:="1")
        AddEntry("T-SEEK2", "20261111")
        AddEntry("T-NOJR", "20261010")
        ' Visit rows live in the schema JinryoDir plus the business number, one table per month
        ' named jr plus yyyyMM. The inserted row gives T-SEEK1 the jr_etc1 value "1", which the
        ' grid shows as "1 건강보험".
        Dim jr = WSREC.JinryoDir & "1"
        Exec($"CREATE TABLE IF NOT EXISTS {jr}.jr202611 (jr_saup VARCHAR(2), jr_chart VARCHAR(20), jr_weibgu CHAR(1),
              jr_yuhyung VARCHAR(10), jr_jinchal VARCHAR(10), jr_ymd CHAR(8), jr_dc CHAR(1), jr_etc1 VARCHAR(10))")
        Exec($"DELETE FROM {jr}.jr202611 WHERE jr_chart = 'T-SEEK1'")
        Exec($"INSERT INTO {jr}.jr202611 VALUES ('1', 'T-SEEK1', '1', '1', '01', '20261110', '0', '1')")
        ' Dropping the earlier month's table checks that a missing monthly table leaves the column
        ' blank instead of breaking the search.
        Exec($"DROP TABLE IF EXISTS {jr}.jr202610")
        Dim frm = ShowList()
        frm.dtiNsymd.Value = #10/1/2026#
        frm.dtiNeymd.Value = #11/10/2026#
        frm.btnSeek.PerformClick()
        Dim sh = frm.sprNewList.Sheets(0)
        ' check1 "1" turns the occurrence button into 완료. check2 is still "0", so the pathogen
        ' button keeps offering 신고.
        Dim r = RowOf(sh, "T-SEEK1")
        Assert.Equal("1 건강보험", CellX(sh, r, "진료구분").Value)
        Assert.Equal("완료", DirectCast(CellX(sh, r, "발생신고").CellType, CellType.ButtonCellType).Text)
        Assert.Equal("신고", DirectCast(CellX(sh, r, "병원체신고").CellType, CellType.ButtonCellType).Text)
        ' The end day itself is included and the following day is not.
        Assert.Equal(-1, RowOf(sh, "T-SEEK2"))
        ' A month without its jr table leaves 진료구분 blank.
        Assert.Equal("", CellX(sh, RowOf(sh, "T-NOJR"), "진료구분").Value & "")
    End Sub

    <Fact> Public Sub SeekRefusesAStartAfterTheEnd()
        Dim frm = ShowList()
        frm.dtiNsymd.Value = #11/11/2026#
        frm.dtiNeymd.Value = #11/10/2026#
        ' The answer is queued before the click because the message box opens while PerformClick
        ' runs.
        Ui.Script(Answer())
        frm.btnSeek.PerformClick()
        Ui.Finish()
        Assert.Contains("시작일자가 종료일자보다 큽니다", Messages(0))
    End Sub

    <Fact> Public Sub DeleteMarksTheEntryAndRefusesAReportedOne()
        Dim open = AddEntry("T-DEL")
        ' Each delete first asks a Yes/No question, answered Yes, and then shows a result box.
        ' That is why the result text is Messages(1).
        Dim reported = AddEntry("T-DELDONE", check1:="1")
        Dim frm = ShowList()
        Dim sh = frm.sprNewList.Sheets(0)
        sh.ActiveRowIndex = RowOf(sh, "T-DELDONE")
        Ui.Script(Answer(DialogResult.Yes), Answer())
        frm.삭제ToolStripMenuItem.PerformClick()
        Ui.Finish()
        Assert.Contains("삭제할 수 없습니다", Messages(1))
        ' A refused delete leaves il_dc at "0".
        Assert.Equal("0", Db.Value("SELECT il_dc FROM infectlist WHERE il_auto = @p0", reported))

        sh.ActiveRowIndex = RowOf(sh, "T-DEL")
        Ui.Script(Answer(DialogResult.Yes), Answer())
        frm.삭제ToolStripMenuItem.PerformClick()
        Ui.Finish()
        Assert.Contains("삭제되었습니다", Messages(1))
        Assert.Equal("1", Db.Value("SELECT il_dc FROM infectlist WHERE il_auto = @p0", open))
        ' After a successful delete the row leaves the grid with no new search.
        Assert.Equal(-1, RowOf(sh, "T-DEL"))
    End Sub

    ''' <summary>
    ''' Builds a script step that fills the token dialog's two boxes by control name and presses its
    ''' register button.
    ''' </summary>
    Private Shared Function EnterToken(token As String, key As String) As Action(Of Form)
        Return Sub(f)
                   Find(Of Control)(f, "txtInfectToken").Text = token
                   Find(Of Control)(f, "txtInfectTokenPW").Text = key
                   Click("btnReg")(f)
               End Sub
    End Function

    ''' <summary>
    ''' The saved pair is read back by LoadSettings: the token into kSetup31 and the key into
    ''' kSetup32 of business 1.
    ''' </summary>
    <Fact> Public Sub TokenIsStoredAndReadBackAtTheNextStart()
        SetToken("", "")
        Dim frm = ShowList()
        Ui.Script(EnterToken("NEW-TOKEN", "NEW-KEY"), Answer())
        frm.btnTokenReg.PerformClick()
        Ui.Finish()
        Assert.Contains("등록이 완료되었습니다", Messages(0))
        Program.LoadSettings()
        Assert.Equal("NEW-TOKEN", WKSREC(1).kSetup31)
        Assert.Equal("NEW-KEY", WKSREC(1).kSetup32)
    End Sub

    <Fact> Public Sub TokenRegistrationRefusesAnEmptyFieldAndAsksBeforeReplacing()
        SetToken("OLD-TOKEN", "OLD-KEY")
        Dim frm = ShowList()
        ' An empty token brings a warning, and Again repeats the step in the same dialog with new
        ' values. Because a token is already stored, a replace question follows and is answered
        ' No, then the dialog exits.
        Ui.Script(EnterToken("", "KEY"), Answer(), Again(EnterToken("NEW-TOKEN", "NEW-KEY")), Answer(DialogResult.No), Again(Click("btnExit")))
        frm.btnTokenReg.PerformClick()
        Ui.Finish()
        Assert.Contains("토큰값을 넣어주세요", Messages(0))
        Assert.Contains("변경하시겠습니까", Messages(1))
        Program.LoadSettings()
        ' Declining the replace keeps the old token stored.
        Assert.Equal("OLD-TOKEN", WKSREC(1).kSetup31)
    End Sub

    <Fact> Public Sub OldTabListsTheRowsAndOpensTheAgencyForm()
        AddEntry("T-OLD")
        Dim frm = ShowList()
        ' Checking chkOld shows the old tab, and index 1 selects it so that cmdSeek fills sprList.
        frm.chkOld.Checked = True
        Assert.True(frm.sTabA.Visible)
        frm.sTab.SelectedTabIndex = 1
        frm.cmdSeek.PerformClick()
        Dim sh = frm.sprList.Sheets(0)
        ' The old list is addressed by column index: the chart is in column 1 and the tested
        ' button in column 10.
        Dim r = Enumerable.Range(0, sh.RowCount).First(Function(i) sh.Cells(i, 1).Value & "" = "T-OLD")
        sh.ActiveRowIndex = r
        sh.ActiveColumnIndex = 10
        Dim opened As String = ""
        Ui.Script(Sub(f)
                      opened = f.Name
                      f.Close()
                  End Sub)
        ' The grid's ButtonClicked handler is called directly for that cell. The script records
        ' the name of the form it opens and closes it, so the test can go on.
        Ui.Invoke(frm, "sprList_ButtonClicked", frm.sprList, New EditorNotifyEventArgs(r, 10))
        Ui.Finish()
        Assert.Equal("frmInfectManagement", opened)
    End Sub

    <Fact> Public Sub AgencyReplyMarksTheReportOrNamesTheRejectedField()
        Dim auto = AddEntry("T-WEB")
        ' responseUpdate reads the shared pilR record, so it is loaded with the new entry first.
        modInfectManagement.ilReadFromAuto(auto, modInfectManagement.pilR)
        Dim frm As New frmInfectManagement With {.infectType = "11"}
        Ui.Script(Answer(), Answer())
        ' The 3001 reply yields the error message naming 성명. After the 201 reply, il_check1 of the
        ' entry is "1".
        Ui.Invoke(frm, "responseUpdate", "<?xml version=""1.0""?><result><code>3001</code></result>")
        Ui.Invoke(frm, "responseUpdate", "<?xml version=""1.0""?><result><code>201</code></result>")
        Ui.Finish()
        Assert.Contains("에러코드 : 성명", Messages(0))
        Assert.Equal("1", Db.Value("SELECT il_check1 FROM infectlist WHERE il_auto = @p0", auto))
    End Sub

    <Fact> Public Sub InfectInfoOpensTheAgencyPage()
        Dim mng As New clsInfectManagement
        ' FormActing confirms that ShowInfectInfo left frmInfectManagement open.
        mng.ShowInfectInfo(Today.ToString("yyyyMMdd"), "1", "NA0003")
        Assert.True(FormActing("frmInfectManagement"))
    End Sub

    <Fact> Public Sub HeaderClicksSortAndSearchTheColumn()
        AddEntry("T-SORT1")
        AddEntry("T-SORT2")
        Dim frm = ShowList()
        Dim sh = frm.sprNewList.Sheets(0)
        ' charts() re-reads the column on each call.
        Dim col = sh.Columns("차트번호").Index
        Dim charts = Function() Enumerable.Range(0, sh.RowCount).Select(Function(i) sh.Cells(i, col).Value & "").ToList()
        ' A left click on the header (row -1) sorts ascending by ordinal text; a second click
        ' sorts descending.
        Ui.Invoke(frm, "sprNewList_CellClick", frm.sprNewList, New CellClickEventArgs(-1, col, MouseButtons.Left, True))
        Assert.Equal(charts().OrderBy(Function(c) c, StringComparer.Ordinal).ToList(), charts())
        Ui.Invoke(frm, "sprNewList_CellClick", frm.sprNewList, New CellClickEventArgs(-1, col, MouseButtons.Left, True))
        Assert.Equal(charts().OrderByDescending(Function(c) c, StringComparer.Ordinal).ToList(), charts())

        ' A right click on the header asks for a value. TypeIn answers it, and the active row
        ' moves to the matching chart.
        Ui.Script(TypeIn("T-SORT2"))
        Ui.Invoke(frm, "sprNewList_CellClick", frm.sprNewList, New CellClickEventArgs(-1, col, MouseButtons.Right, True))
        Ui.Finish()
        Assert.Equal(RowOf(sh, "T-SORT2"), sh.ActiveRowIndex)
    End Sub

    <Fact> Public Sub ExitClosesTheRegister()
        ' After cmdExit the window is no longer visible.
        Dim frm = ShowList()
        frm.cmdExit.PerformClick()
        Assert.False(frm.Visible)
    End Sub
End Class
