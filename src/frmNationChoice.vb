' Shows a picker of country rows from table br whose br_code starts with 54, optionally narrowed
' by a search term, and returns the chosen code in the public Codes field. Load and Reset list
' every such row, Search reloads with the typed text, and a double-click stores the row's code and
' closes the form.
Imports FarPoint.Win.Spread
Imports cspModCommon.modCommon
Imports cspModCommon
Imports cspModComSpread
Imports cspModComSpread.modComSpread
Imports FarPoint.Win

Public Class frmNationChoice
    ''' <summary>
    ''' Set only by a double-click, so closing through Exit leaves it unchanged.
    ''' </summary>
    Public Codes As String
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ListLoad(txtSearch.Text)
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        txtSearch.Text = ""
        ListLoad()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmNationChoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SpreadSetCursor(Me)
        ListLoad()
    End Sub
    Private Sub ListLoad(Optional Code As String = "")
        Dim i As Integer = 0
        sprNation.Sheets(0).RowCount = 0

        Dim mySql As String = " SELECT * FROM br WHERE br_code like '54%' "
        If Code <> "" Then
            ' Doubles backslashes and single quotes so the term stays inside the quoted LIKE
            ' patterns.
            Dim safeCode As String = Code.Replace("\", "\\").Replace("'", "''")
            mySql = mySql & String.Format(" AND (br_code like '54{0}%' OR br_myung like '{1}%' OR br_etc1 like '{2}%') ", safeCode, safeCode, safeCode)
        End If


        Dim myDt = My_SELECT(myCon, mySql, WSREC.DBDir)
        ' The grid was already emptied above, so no match leaves it blank.
        If myDt.Rows.Count = 0 Then Exit Sub

        With sprNation.Sheets(0)
            .RowCount = myDt.Rows.Count
            For Each rssRec As DataRow In myDt.Rows
                .Rows(i).Font = New Font("맑은고딕", 9)
                ' Mid from position 3 drops the 54 prefix, so 5482 shows as 82.
                CellX(.Self, i, "국가코드").Value = Mid(rssRec("br_code"), 3)
                CellX(.Self, i, "국가명").Value = rssRec("br_myung")
                CellX(.Self, i, "국가영문명").Value = rssRec("br_etc1")
                i += 1
            Next
        End With
    End Sub

    Private Sub sprNation_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprNation.CellDoubleClick
        Codes = CellX(sprNation.Sheets(0), e.Row, "국가코드").Value
        Me.Close()
    End Sub
End Class
