' The company's common library: records read from the database.
Namespace Global.cspCalculateStructure

    ''' <summary>
    ''' Columns are matched by lower-cased name, so IL_CHART and il_chart both fill Chart. Columns
    ''' with other names are skipped, and a field with no column keeps its default.
    ''' </summary>
    Public Class clsCalculateStructure
        ' A row of infectlist; SetFieldsFromStruct fills the fields whose il_ columns the reader holds.
        Public Class infectListRecord
            Public Auto As Double
            Public Saup As String = ""
            Public Chart As String = ""
            Public Weibgu As String = ""
            Public Ymd As String = ""
            Public infectGubun As String = ""
            Public infectCode As String = ""

            Public Sub SetFieldsFromStruct(dr As IDataRecord)
                For i As Integer = 0 To dr.FieldCount - 1
                    ' Appending "" turns a DBNull into an empty string before trimming, so a null
                    ' column becomes "".
                    Dim v As String = Trim(dr(i) & "")
                    Select Case dr.GetName(i).ToLower()
                        ' Val reads the leading number, so an empty or non-numeric value gives 0.
                        Case "il_auto" : Auto = Val(v)
                        Case "il_saup" : Saup = v
                        Case "il_chart" : Chart = v
                        Case "il_weibgu" : Weibgu = v
                        Case "il_ymd" : Ymd = v
                        Case "il_infectgubun" : infectGubun = v
                        Case "il_infectcode" : infectCode = v
                    End Select
                Next
            End Sub
        End Class
    End Class

End Namespace
