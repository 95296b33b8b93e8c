Imports FarPoint.Win.Spread

' The company's common library: helpers for the grids.
Namespace Global.cspModComSpread

    Public Module modComSpread
        ' Last sorted column and direction of each sheet, so a second click sorts the other way.
        Private ReadOnly sortState As New Dictionary(Of SheetView, KeyValuePair(Of Integer, Boolean))

        ' The cell of the column whose Tag, else Label, is that name.
        Public Function CellX(sheet As SheetView, row As Integer, name As String) As Cell
            For c As Integer = 0 To sheet.ColumnCount - 1
                If sheet.Columns(c).Tag & "" = name Then Return sheet.Cells(row, c)
            Next
            Return sheet.Cells(row, sheet.Columns(name).Index)
        End Function

        ' Grids show the arrow cursor everywhere.
        Public Sub SpreadSetCursor(frm As Control)
            For Each ctl As Control In frm.Controls
                If TypeOf ctl Is FpSpread Then ctl.Cursor = Cursors.Arrow
                SpreadSetCursor(ctl)
            Next
        End Sub

        Public Sub SpreadSort(spr As FpSpread, e As CellClickEventArgs)
            Dim sh = spr.ActiveSheet
            Dim ascending As Boolean = True
            Dim last As KeyValuePair(Of Integer, Boolean)
            If sortState.TryGetValue(sh, last) AndAlso last.Key = e.Column Then ascending = Not last.Value
            sh.SortRows(e.Column, ascending, True)
            sortState(sh) = New KeyValuePair(Of Integer, Boolean)(e.Column, ascending)
        End Sub
    End Module

End Namespace
