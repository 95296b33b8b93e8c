' Reads and flags rows of the infectlist table with shared methods that run SQL on the shared
' myCon connection against WSREC.DBDir. GetErrors returns unchecked rows with il_weibgu '1' whose
' il_ymd starts with 202208. UpdateErrorToDc or UpdateErrorChecked then marks a row by il_auto by
' setting il_etc5 to 'checked', which removes it from later GetErrors results. completeChk reports
' whether a row counts as done.
Imports MySql.Data.MySqlClient
Imports cspCalculateStructure
Imports ConvenientLib.Common.Sqls
Imports cspModCommon.modCommon

Public Class InfectListRepository
    Public Shared Function GetErrors() As List(Of clsCalculateStructure.infectListRecord)
        Dim result As New List(Of clsCalculateStructure.infectListRecord)
        ' A NULL il_dc or il_etc5 also drops the row, because a <> comparison with NULL is never
        ' true.
        Dim Sql As String =
            $"
SELECT il_auto, il_saup, il_chart, il_weibgu, il_ymd, il_infectgubun, il_infectcode FROM infectlist 
WHERE il_ymd LIKE '202208%'
AND il_check1 = '0' 
AND il_check2 = '0' 
AND il_check3 = '0'
AND il_dc <> '1' 
AND il_weibgu = '1'
AND il_etc5 <> 'checked' "


        Using dr As MySqlDataReader = MyReader(myCon, Sql, WSREC.DBDir)
            While dr.Read
                Dim R As New clsCalculateStructure.infectListRecord
                R.SetFieldsFromStruct(dr)

                result.Add(R)
            End While
        End Using

        Return result
    End Function

    Public Shared Sub UpdateErrorToDc(auto As Long)
        Dim Sql As String =
            $"
UPDATE infectlist SET
  il_dc = '1'
, il_etc5 = 'checked' 
WHERE il_auto = {auto}"

        My_EXECUTE(myCon, Sql, WSREC.DBDir)
    End Sub

    Public Shared Sub UpdateErrorChecked(auto As Long)
        Dim Sql As String =
            $"
UPDATE infectlist SET
  il_etc5 = 'checked' 
WHERE il_auto = {auto}"

        My_EXECUTE(myCon, Sql, WSREC.DBDir)
    End Sub
    ''' <summary>
    ''' Sets only il_dc, so completeChk still returns False unless a check flag is already set.
    ''' </summary>
    Public Shared Sub DeleteInfect(Auto As Double)
        Dim sql As String
        sql = $" UPDATE infectlist SET il_dc = '1' WHERE il_auto = {Auto} "
        My_EXECUTE(myCon, sql, WSREC.DBDir)
    End Sub
    Public Shared Function completeChk(Auto As Double) As Boolean
        Dim sql As String
        Dim DT As DataTable
        sql = $" SELECT * FROM infectlist WHERE il_auto = {Auto} 
AND (il_check1 = '1' or il_check2 = '1' or il_check3 = '1' or il_etc5 = 'checked') "
        DT = My_SELECT(myCon, sql, WSREC.DBDir)
        ' An il_auto that matches no row also gives False.
        If DT.Rows.Count = 0 Then
            completeChk = False
        Else
            completeChk = True
        End If


    End Function
End Class
