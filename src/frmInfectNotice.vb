Imports MySql.Data.MySqlClient
Imports cspModCommon.modCommon
Imports cspModComSpread.modComSpread

''' <summary>
''' Lists the agency's notices that NoticeCheck stored, newest first; a notice clicked is shown and
''' marked read.
''' </summary>
Public Class frmInfectNotice
    ''' <summary>
    ''' Sets the spread cursor before ListLoad fills the grid, so both run once each time the form
    ''' opens.
    ''' </summary>
    Private Sub frmInfectNotice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SpreadSetCursor(Me)
        ListLoad()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub ListLoad()
        ' Until a notice check has stored one, the table does not exist yet.
        If Not TableExists(WSREC.DBDir, "infectnotice") Then Exit Sub
        ' Notices with the same in_regymd are ordered by the higher in_id first. RowCount is then
        ' set to the query's row count, so the grid holds exactly these rows.
        Dim dt = My_SELECT(myCon, " SELECT * FROM infectnotice ORDER BY in_regymd DESC, in_id DESC ", WSREC.DBDir)
        With sprNotice.Sheets(0)
            .RowCount = dt.Rows.Count
            For i As Integer = 0 To dt.Rows.Count - 1
                CellX(.Self, i, "번호").Value = dt.Rows(i)("in_id")
                CellX(.Self, i, "제목").Value = dt.Rows(i)("in_title")
                CellX(.Self, i, "등록일").Value = dt.Rows(i)("in_regymd")
                CellX(.Self, i, "등록자").Value = dt.Rows(i)("in_regnm")
                ' The 확인 column shows 읽음 only for in_readyn "Y". Any other value leaves it blank.
                CellX(.Self, i, "확인").Value = If(dt.Rows(i)("in_readyn") = "Y", "읽음", "")
            Next
        End With
    End Sub

    Private Sub sprNotice_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprNotice.CellClick
        If e.ColumnHeader Then Exit Sub
        ' Appending "" turns an empty 번호 cell into an empty string. That empty id then matches no
        ' row, so the click does nothing.
        Dim id As String = CellX(sprNotice.Sheets(0), e.Row, "번호").Value & ""
        Dim dt = My_SELECT(myCon, " SELECT in_msg FROM infectnotice WHERE in_id = @id ", WSREC.DBDir, New MySqlParameter("@id", id))
        If dt.Rows.Count = 0 Then Exit Sub
        txtMsg.Text = dt.Rows(0)("in_msg") & ""
        ' Marks the notice read in the table and in the grid cell together, so no ListLoad is
        ' needed to show the change.
        My_EXECUTE(myCon, " UPDATE infectnotice SET in_readyn = 'Y' WHERE in_id = @id ", WSREC.DBDir, New MySqlParameter("@id", id))
        CellX(sprNotice.Sheets(0), e.Row, "확인").Value = "읽음"
    End Sub
End Class
