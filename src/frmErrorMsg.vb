' Shows a list of messages, one grid row per NoticeList entry, and reports the user's choice back
' through ReInput, which only the re-input button sets to True. NoticeList must be set before the
' form loads, and setting ApplyToken to True hides the re-input button.
Imports cspModCommon
Imports cspModComSpread
Imports FarPoint.Win.Spread.CellType

Public Class frmErrorMsg
    Public NoticeList As List(Of String)
    Public ReInput As Boolean

    Public ApplyToken As Boolean

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmErrorMsg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call modComSpread.SpreadSetCursor(Me)
        If Me.ApplyToken = True Then
            Me.btnReInput.Visible = False
        End If
        Call ListLoad()
    End Sub

    Private Sub ListLoad()
        Dim sh = sprList.Sheets(0)
        ' Setting RowCount to 0 first drops rows from any earlier load.
        sh.RowCount = 0
        sh.RowCount = NoticeList.Count
        Dim celltp = New TextCellType
        celltp.WordWrap = True
        celltp.Multiline = True
        For ii = 0 To sh.RowCount - 1
            modComSpread.CellX(sh, ii, "오류내용").CellType = celltp
            modComSpread.CellX(sh, ii, "오류내용").Value = NoticeList.Item(ii)
            modComSpread.CellX(sh, ii, "오류내용").Font = New Font("맑은고딕", 9, FontStyle.Regular)
            ' Each row is sized to its wrapped text plus 10, so long messages show in full.
            sh.Rows.Item(ii).Height = sh.Rows(ii).GetPreferredHeight + 10
        Next
        sh = Nothing

    End Sub

    Private Sub btnReInput_Click(sender As Object, e As EventArgs) Handles btnReInput.Click
        Me.ReInput = True
        Me.Close()
    End Sub
End Class
