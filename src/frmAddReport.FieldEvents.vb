' Event handlers for the report entry form: a reset of its input fields, lookup dialogs that fill
' the code, nation and address boxes, and checks that paint required boxes yellow while empty and
' white once filled. Init clears one of two field sets depending on Gubun. The yellow marking for
' the phone and age boxes runs only while chkUnknownY is checked, and the post and address boxes
' join it when chkInDstN is checked. chkDeath and chkFrgnY show or enable the controls that belong
' to them.
Imports System.CodeDom
Imports cspCalculateStructure
Imports cspModCommon
Imports cspVarSetup
Imports FarPoint.Win.Spread.CellType
Imports Formula

Partial Public Class frmAddReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the form: when Gubun is "0" it clears the fields without the Ptg prefix, and for any
    ''' other value it clears the Ptg-prefixed fields instead. Background colours are left as they
    ''' were.
    ''' </summary>
    Private Sub Init()
        If Gubun = "0" Then
            txtToken.Text = ""
            txtTokenPw.Text = ""
            txtPtntName.Text = ""
            chkUnknownY.Checked = False
            chkUnknownN.Checked = False
            txtPhone01.Text = ""
            txtPhone02.Text = ""
            txtPhone03.Text = ""
            chkFrgnY.Checked = False
            chkFrgnN.Checked = False
            txtNationCode.Text = ""
            chkRrnoY.Checked = False
            chkRrnoN.Checked = False
            txtRrNo.Text = ""
            txtPassPort.Text = ""
            chkSexM.Checked = False
            chkSexF.Checked = False
            txtAge.Text = ""
            txtPost.Text = ""
            txtAddress.Text = ""
            chkInDstY.Checked = False
            chkInDstN.Checked = False
            chkLive.Checked = False
            chkDeath.Checked = False
            txtIcdCode.Text = ""
            txtIcdSign.Text = ""
            chkPtntGubun01.Checked = False
            chkPtntGubun02.Checked = False
            chkPtntGubun03.Checked = False
            dtpJinYmd.Value = Nothing
            chkDbtY.Checked = False
            chkDbtN.Checked = False
            dtpBalYmd.Value = Nothing
            chkJinGumsaN.Checked = False
            chkJinGumsaY.Checked = False
            chkInvrY.Checked = False
            chkInvrN.Checked = False
            txtYoyangNum.Text = ""
            txtDocNm.Text = ""
            ' chkOccModify is the only box reset to checked rather than cleared.
            chkOccModify.Checked = True
            txtCauseDeath.Text = ""
            dtpDeathYmd.Value = Nothing
        Else
            txtPtgToken.Text = ""
            txtPtgTokenPw.Text = ""
            txtPtgYoyangNum.Text = ""
            txtPtgDocNm.Text = ""
            txtPtgPtntNm.Text = ""
            dtpPtgBirth.Value = Nothing
            chkPtgSexM.Checked = False
            chkPtgSexF.Checked = False
            txtPtgChart.Text = ""
            ' Clears the combo's item list itself, not just its selection, so the list must be
            ' refilled before the combo can be used again.
            cmbPtgJin.Properties.Items.Clear()
            txtSpcmnCdListNm.Text = ""
            txtSpcmnEtcNm.Text = ""
            txtExmCdListNm.Text = ""
            txtDtlExmCdListNm.Text = ""
            txtExmEtcNm.Text = ""
            txtPtgCode.Text = ""
            dptRqstYmd.Value = Nothing
            dtpDgnsYmd.Value = Nothing
            txtInisCd.Text = ""
            txtInisPicNm.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Opens the lookup dialog with PTG.infectCode and, unless it was cancelled, copies its codes
    ''' into the six boxes. A non-empty spcCode marks all six white, and an empty one marks them
    ''' yellow.
    ''' </summary>
    Private Sub btnPtgSearch_Click(sender As Object, e As EventArgs) Handles btnPtgSearch.Click
        Dim f = New frmPtgSearch
        f.pCode = PTG.infectCode
        f.ShowDialog()
        f.Dispose()
        If f.CancelBool = False Then
            txtSpcmnCdListNm.Text = f.spcCode
            txtSpcmnEtcNm.Text = f.spcEtc
            ' Only the first two characters go to the list box, e.g. ExmCode "0305" gives "03"
            ' here and "0305" in the detail box below.
            txtExmCdListNm.Text = Strings.Left(f.ExmCode, 2)
            ' A code of exactly "09" is the one case where the detail box gets a different value,
            ' "0901", rather than the code itself.
            If f.ExmCode = "09" Then
                txtDtlExmCdListNm.Text = "0901"
            Else
                txtDtlExmCdListNm.Text = f.ExmCode
            End If
            txtExmEtcNm.Text = f.ExmEtc
            txtPtgCode.Text = f.PtgCode
            If f.spcCode <> "" Then
                txtSpcmnCdListNm.BackColor = Color.White
                txtSpcmnEtcNm.BackColor = Color.White
                txtExmCdListNm.BackColor = Color.White
                txtDtlExmCdListNm.BackColor = Color.White
                txtExmEtcNm.BackColor = Color.White
                txtPtgCode.BackColor = Color.White

            Else
                txtSpcmnCdListNm.BackColor = Color.Yellow
                txtSpcmnEtcNm.BackColor = Color.Yellow
                txtExmCdListNm.BackColor = Color.Yellow
                txtDtlExmCdListNm.BackColor = Color.Yellow
                txtExmEtcNm.BackColor = Color.Yellow
                txtPtgCode.BackColor = Color.Yellow
            End If

        End If
        f = Nothing
    End Sub


    ''' <summary>
    ''' Checking shows the death panel and stamps the date with the current time. Unchecking hides
    ''' the panel and clears the cause and date, so no stale death data stays behind.
    ''' </summary>
    Private Sub chkDeath_CheckedChanged(sender As Object, e As EventArgs) Handles chkDeath.CheckedChanged
        If chkDeath.Checked = True Then
            pnlDeath.Visible = True
            dtpDeathYmd.Value = Now

        Else
            pnlDeath.Visible = False
            txtCauseDeath.Text = ""
            dtpDeathYmd.Value = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The Leave handlers for txtAge and the three phone boxes repaint the box only while
    ''' chkUnknownY is checked; otherwise its colour stays as it was.
    ''' </summary>
    Private Sub txtAge_Leave(sender As Object, e As EventArgs) Handles txtAge.Leave
        If Me.chkUnknownY.Checked Then
            If txtAge.Text = "" Then
                txtAge.BackColor = Color.Yellow
            Else
                txtAge.BackColor = Color.White
            End If

        End If
    End Sub

    Private Sub txtPhone01_Leave(sender As Object, e As EventArgs) Handles txtPhone01.Leave
        If Me.chkUnknownY.Checked Then
            If txtPhone01.Text = "" Then
                txtPhone01.BackColor = Color.Yellow
            Else
                txtPhone01.BackColor = Color.White
            End If

        End If
    End Sub

    Private Sub txtPhone02_Leave(sender As Object, e As EventArgs) Handles txtPhone02.Leave
        If Me.chkUnknownY.Checked Then
            If txtPhone02.Text = "" Then
                txtPhone02.BackColor = Color.Yellow
            Else
                txtPhone02.BackColor = Color.White
            End If

        End If
    End Sub

    Private Sub txtPhone03_Leave(sender As Object, e As EventArgs) Handles txtPhone03.Leave
        If Me.chkUnknownY.Checked Then
            If txtPhone03.Text = "" Then
                txtPhone03.BackColor = Color.Yellow
            Else
                txtPhone03.BackColor = Color.White
            End If

        End If
    End Sub

    ''' <summary>
    ''' Shared by the three phone boxes and txtAge: any typed key other than Backspace or 0 to 9 is
    ''' swallowed by setting Handled, e.g. "-" or "a" never reaches the box.
    ''' </summary>
    Private Sub txtPhone01_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPhone01.KeyPress, txtPhone02.KeyPress, txtPhone03.KeyPress, txtAge.KeyPress
        If Not (e.KeyChar = Convert.ToChar(Keys.Back) Or (e.KeyChar >= "0"c And e.KeyChar <= "9"c)) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The box always takes the dialog's Codes value, so an empty result wipes an earlier code and
    ''' turns the box yellow.
    ''' </summary>
    Private Sub btnNationSearch_Click(sender As Object, e As EventArgs) Handles btnNationSearch.Click
        Dim f = New frmNationChoice
        f.ShowDialog()
        f.Dispose()
        txtNationCode.Text = f.Codes
        If txtNationCode.Text <> "" Then
            txtNationCode.BackColor = Color.White
        Else
            txtNationCode.BackColor = Color.Yellow
        End If
    End Sub

    Private Sub btnAddressSearch_Click(sender As Object, e As EventArgs) Handles btnAddressSearch.Click
        Dim f = New frmAddressSearch
        f.ShowDialog()
        f.Dispose()
        ' Without a pick the boxes stay as they were; a pick fills both and clears their marks.
        If f.Zip = "" Then Exit Sub
        txtPost.Text = f.Zip
        txtAddress.Text = f.Juso
        txtPost.BackColor = Color.White
        txtAddress.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The nation lookup can be opened only while chkFrgnY is checked; unchecking does not clear a
    ''' code already chosen.
    ''' </summary>
    Private Sub chkFrgnY_CheckedChanged(sender As Object, e As EventArgs) Handles chkFrgnY.CheckedChanged
        If chkFrgnY.Checked = True Then
            btnNationSearch.Enabled = True
        Else
            btnNationSearch.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' When chkUnknownY becomes checked, every required box is recoloured at once, so boxes left
    ''' empty before it was ticked are marked without needing focus. The post and address boxes are
    ''' included only if chkInDstN is checked. Unchecking repaints nothing.
    ''' </summary>
    Private Sub chkUnknownY_CheckedChanged(sender As Object, e As EventArgs) Handles chkUnknownY.CheckedChanged
        If chkUnknownY.Checked = True Then
            If txtPhone01.Text = "" Then
                txtPhone01.BackColor = Color.Yellow
            Else
                txtPhone01.BackColor = Color.White
            End If
            If txtPhone02.Text = "" Then
                txtPhone02.BackColor = Color.Yellow
            Else
                txtPhone02.BackColor = Color.White
            End If
            If txtPhone03.Text = "" Then
                txtPhone03.BackColor = Color.Yellow
            Else
                txtPhone03.BackColor = Color.White
            End If

            If txtAge.Text = "" Then
                txtAge.BackColor = Color.Yellow
            Else
                txtAge.BackColor = Color.White
            End If

            If chkInDstN.Checked Then
                ' Trim treats whitespace-only entries as empty, unlike the phone and age checks
                ' above.
                If Trim(txtPost.Text) = "" Then
                    txtPost.BackColor = Color.Yellow
                Else
                    txtPost.BackColor = Color.White
                End If
                If Trim(txtAddress.Text) = "" Then
                    txtAddress.BackColor = Color.Yellow
                Else
                    txtAddress.BackColor = Color.White
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs on every change, checking or unchecking, and paints the post and address boxes by their
    ''' trimmed text regardless of chkInDstN's new state.
    ''' </summary>
    Private Sub chkInDstN_CheckedChanged(sender As Object, e As EventArgs) Handles chkInDstN.CheckedChanged
        If Trim(txtPost.Text) = "" Then
            txtPost.BackColor = Color.Yellow
        Else
            txtPost.BackColor = Color.White
        End If
        If Trim(txtAddress.Text) = "" Then
            txtAddress.BackColor = Color.Yellow
        Else
            txtAddress.BackColor = Color.White
        End If
    End Sub
End Class
