Imports MySql.Data.MySqlClient
Imports cspModCommon.modCommon
Imports cspModComSpread.modComSpread

''' <summary>
''' Finds a road-name address among the rows of roadaddress; a double click returns its Zip and Juso.
''' </summary>
Public Class frmAddressSearch
    Public Zip As String = ""
    Public Juso As String = ""

    Private Sub frmAddressSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SpreadSetCursor(Me)
        ListLoad()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ListLoad(txtSearch.Text)
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ' The typed text is matched anywhere in the address or the zip code.
    Private Sub ListLoad(Optional word As String = "")
        Dim dt = My_SELECT(myCon, " SELECT ra_zip, ra_juso FROM roadaddress WHERE ra_juso LIKE @word OR ra_zip LIKE @word ORDER BY ra_juso ",
                           WSREC.DBDir, New MySqlParameter("@word", "%" & word & "%"))
        With sprAddress.Sheets(0)
            .RowCount = dt.Rows.Count
            For i As Integer = 0 To dt.Rows.Count - 1
                CellX(.Self, i, "우편번호").Value = dt.Rows(i)("ra_zip")
                CellX(.Self, i, "주소").Value = dt.Rows(i)("ra_juso")
            Next
        End With
    End Sub

    Private Sub sprAddress_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprAddress.CellDoubleClick
        Zip = CellX(sprAddress.Sheets(0), e.Row, "우편번호").Value
        Juso = CellX(sprAddress.Sheets(0), e.Row, "주소").Value
        Me.Close()
    End Sub
End Class
