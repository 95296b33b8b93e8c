Imports cspModCommon.modCommon
Imports cspVarSetup.clsVarSetup

''' <summary>
''' The agency's application for a token and its key, which arrive later by e-mail.
''' </summary>
Public Class frmTokenApply
    ''' <summary>
    ''' The caller must set this before the form loads, because Load reads its Id.
    ''' </summary>
    Public mUsrR As userRecord
    Private Const ApplyURL As String = "https://tids.goability.co.kr:5444/api/isa/autoMng/autoInstAplyRegist"

    Private Sub frmTokenApply_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtLoginId.Text = mUsrR.Id
        ' The care-institution number always comes from WKSREC(1). It stays editable in the text
        ' box before applying.
        txtYoyangNum.Text = WKSREC(1).Yoyangno
    End Sub

    Private Sub btnApply_Click(sender As Object, e As EventArgs) Handles btnApply.Click
        Dim report As New clsAutoInfectListReport
        ' The form closes only when ApplyToken returns True. Otherwise it stays open with the
        ' entered values for another try.
        If report.ApplyToken(ApplyURL, txtLoginId.Text, txtYoyangNum.Text, txtApplicant.Text, txtHospital.Text, txtPhone.Text, txtFax.Text, txtEmail.Text) Then
            Me.Close()
        End If
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
