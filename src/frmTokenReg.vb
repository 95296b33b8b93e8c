Imports cspModCommon

Public Class frmTokenReg
    Public Saup As Integer
    Private Sub frmTokenReg_Load(sender As Object, e As EventArgs) Handles Me.Load

        SettingFirst()

    End Sub

    Private Sub SettingFirst()
        Dim i As Integer
        Dim SaupMaxCnt As Integer

        ' Counts filled entries from index 1 up to the first empty Yoyangno; with entries 1 and 2
        ' filled and entry 3 empty, the combo gets "01" and "02".
        For i = 1 To WKSREC.Count - 1
            If WKSREC(i).Yoyangno = "" Then Exit For
            SaupMaxCnt = SaupMaxCnt + 1
        Next i

        cmbSaup.Properties.Items.Clear()

        For i = 1 To SaupMaxCnt
            cmbSaup.Properties.Items.Add("0" & i)
        Next i

        cmbSaup.SelectedIndex = 0

    End Sub

    Private Sub btnReg_Click(sender As Object, e As EventArgs) Handles btnReg.Click
        ' Val turns "02" back into 2, so Saup indexes the same WKSREC entry the item was built
        ' from.
        Saup = Val(cmbSaup.SelectedItem)
        Dim InfectToken As String
        Dim InfectTokenPW As String

        InfectToken = txtInfectToken.Text
        InfectTokenPW = txtInfectTokenPW.Text

        If InfectToken = "" Or InfectTokenPW = "" Then
            Msg("입력할 토큰값을 넣어주세요!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        If WKSREC(Saup).kSetup31 <> "" Then

            If Msg("기존에 저장된 토큰값이 있습니다. 변경하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                Exit Sub
            End If


        End If

        clsSaupSetup.Update(Saup, "060", InfectToken)
        clsSaupSetup.Update(Saup, "061", InfectTokenPW)

        Msg("등록이 완료되었습니다. 환경설정을 Reset 한 후 신고하세요!!", MessageBoxButtons.OK, 1, "")
        Me.Close()


    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()

    End Sub

End Class
