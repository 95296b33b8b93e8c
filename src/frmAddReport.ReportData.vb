' Shows one of two report-entry pages, chosen by Gubun: "0" fills the occurrence page from OCC,
' and any other value fills the pathogen page from PTG and hides the other tab. DataLoad copies
' the model into the controls on Load and on reset, and marks fields that still need input in
' yellow. The send handler rebuilds OCC or PTG from the controls through OccDataInput or
' PtgDataInput, checks a few required values, and sets SendTrue before closing. On closing, Cancel
' is set whenever SendTrue is still False. CombJinSet fills the pathogen page's doctor combo from
' the doctor table.
Imports cspModCommon

Partial Public Class frmAddReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DataLoad reads this without a null check when Gubun is "0", so it must be set before the
    ''' form loads; the send handler replaces it with a new object built from the controls.
    ''' </summary>
    Public Property OCC As InfectModel.Occurrence
    ''' <summary>
    ''' Same contract as OCC, used when Gubun is not "0".
    ''' </summary>
    Public Property PTG As InfectModel.Pathogen

    Public Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

    End Sub

    ''' <summary>
    ''' Copies one model into its page: "0" selects the occurrence branch, and any other value
    ''' selects the pathogen branch. A yellow background flags a field the user still has to
    ''' complete; white clears that flag.
    ''' </summary>
    Private Sub DataLoad(Gubun As String)

        If Gubun = "0" Then

            PtgTab.PageVisible = False
            xTab.SelectedTabPageIndex = 0


            txtToken.Text = Occ.certKeyVl
            txtTokenPw.Text = Occ.certPswdVl

            ' A blank name only gets the unknown-identity label and a 13-zero registration number
            ' when the unknown flag is "Y"; otherwise the name box is left as it is.
            If Occ.ptntNm = "" Then

                If Occ.idntUnknwnYn = "Y" Then

                    txtPtntName.Text = "신원미상"
                    chkUnknownY.Checked = True

                    txtRrNo.Text = "0000000000000"

                End If

            Else

                txtPtntName.Text = Occ.ptntNm

                ' A stored name equal to 13 zeros or to the unknown-identity label ticks both the
                ' unknown and the indistinct-residence options.
                If Occ.ptntNm = "0000000000000" Or Occ.ptntNm = "신원미상" Then

                    chkUnknownY.Checked = True
                    chkInDstY.Checked = True

                Else

                    chkUnknownN.Checked = True
                    chkInDstN.Checked = True

                End If

            End If

            If Occ.ptntTelno <> "" Then

                ' Splits on every dash, and the three boxes take the first three parts. The stored
                ' number must therefore have at least two dashes, as the "a-b-c" form built in
                ' OccDataInput does; even an all-empty "--" splits into three empty parts.
                Dim strPhone() As String = Split(Occ.ptntTelno, "-", -1)

                txtPhone01.Text = strPhone(0)
                txtPhone02.Text = strPhone(1)
                txtPhone03.Text = strPhone(2)

            End If

            ' The phone is only required when identity is unknown; one empty part is enough to
            ' flag all three boxes.
            If Occ.idntUnknwnYn = "Y" And (txtPhone01.Text = "" Or txtPhone02.Text = "" Or txtPhone03.Text = "") Then

                txtPhone01.BackColor = Color.Yellow
                txtPhone02.BackColor = Color.Yellow
                txtPhone03.BackColor = Color.Yellow

            Else

                txtPhone01.BackColor = Color.White
                txtPhone02.BackColor = Color.White
                txtPhone03.BackColor = Color.White

            End If

            If Occ.ptntFrgnrYn = "Y" Then

                chkFrgnY.Checked = True

            Else

                chkFrgnN.Checked = True

            End If

            txtNationCode.Text = Occ.ptntNtnCd

            If chkFrgnY.Checked = True AndAlso txtNationCode.Text = "" Then

                txtNationCode.BackColor = Color.Yellow

            Else

                txtNationCode.BackColor = Color.White

            End If


            If Occ.ptntRrnoYn = "Y" Then

                chkRrnoY.Checked = True

            Else

                chkRrnoN.Checked = True

            End If

            ' The registration number is only copied when its flag is "Y". With the flag off, the
            ' box keeps the zero string set above or its earlier content.
            If chkRrnoY.Checked = True Then

                txtRrNo.Text = Occ.ptntRrno

            End If

            txtPassPort.Text = Occ.ptntPno

            ' txtRrNo may already hold the 13-zero string, which counts as non-empty and so
            ' suppresses the passport highlight.
            If chkFrgnY.Checked = True And txtRrNo.Text = "" And txtPassPort.Text = "" Then

                txtPassPort.BackColor = Color.Yellow

            Else

                txtPassPort.BackColor = Color.White

            End If

            If Occ.ptntGndrCd <> "" Then

                ' Any non-empty code other than "01" is shown as female.
                If Occ.ptntGndrCd = "01" Then

                    chkSexM.Checked = True

                Else
                    chkSexF.Checked = True

                End If

            End If

            txtAge.Text = Occ.ptntAgeVl

            If Occ.idntUnknwnYn = "Y" And Occ.ptntAgeVl = "" Then

                txtAge.BackColor = Color.Yellow

            Else

                txtAge.BackColor = Color.White

            End If

            txtPost.Text = Occ.ptntRnZip
            txtAddress.Text = Occ.ptntRnAddr

            If Occ.ptntRrnoYn = "Y" And Trim(txtPost.Text) = "" Then
                txtPost.BackColor = Color.Yellow
            Else
                txtPost.BackColor = Color.White
            End If


            ' When the flag is not "Y", neither branch runs and the address colour is left
            ' unchanged.
            If Occ.ptntRrnoYn = "Y" And Trim(txtAddress.Text) = "" Then

                txtAddress.BackColor = Color.Yellow

            ElseIf Occ.ptntRrnoYn = "Y" And Trim(txtAddress.Text) <> "" Then

                chkInDstN.Checked = True
                txtAddress.BackColor = Color.White

            End If

            ' Runs after the address checks, so a name equal to the unknown label overrides the
            ' indistinct choice made there even when the flag says identity is known.
            If Occ.idntUnknwnYn = "N" And txtPtntName.Text = "신원미상" Then

                chkInDstY.Checked = True
                txtAddress.BackColor = Color.White

            End If

            If Occ.ptntDthCd = "10" Then

                chkLive.Checked = True

            ElseIf Occ.ptntDthCd = "20" Then

                chkDeath.Checked = True

            End If

            txtIcdCode.Text = Occ.icdCd

            ' Only this one ICD code asks for the symptom-sign text.
            If Occ.icdCd = "NA0012" Then

                txtIcdSign.BackColor = Color.Yellow

            Else

                txtIcdSign.BackColor = Color.White

            End If


            Select Case Occ.ptntClsfCd

                Case "01"
                    chkPtntGubun01.Checked = True
                Case "02"
                    chkPtntGubun02.Checked = True
                Case "03"
                    chkPtntGubun03.Checked = True

            End Select

            ' ParseExact throws if dgnsYmd or onstYmd is not an exact yyyyMMdd date.
            dtpJinYmd.Value = DateTime.ParseExact(Occ.dgnsYmd, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)

            ' Codes other than "01" and "02" leave both options unticked.
            If Occ.dbtSmptmCd = "01" Then

                chkDbtY.Checked = True

            ElseIf Occ.dbtSmptmCd = "02" Then

                chkDbtN.Checked = True

            End If


            dtpBalYmd.Value = DateTime.ParseExact(Occ.onstYmd, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)

            ' The mapping is inverted relative to the option names: "01" ticks the N option and
            ' "02" ticks the Y option; OccDataInput writes them back the same way.
            If Occ.dgnsInspExctnCd = "01" Then

                chkJinGumsaN.Checked = True

            ElseIf Occ.dgnsInspExctnCd = "02" Then

                chkJinGumsaY.Checked = True

            End If

            ' The investigation option always starts at N; the model's own value is not read here.
            chkInvrN.Checked = True
            txtYoyangNum.Text = Occ.dclrInstId
            txtDocNm.Text = Occ.dclrInstDgnsDrNm

            txtRrNo.Properties.PasswordChar = "*"

        Else

            OccTab.PageVisible = False
            xTab.SelectedTabPageIndex = 1

            txtPtgToken.Text = Ptg.certKeyVl
            txtPtgTokenPw.Text = Ptg.certPswdVl

            txtPtgYoyangNum.Text = Ptg.instfrfrId
            txtPtgDocNm.Text = Ptg.instfrfrPicNm

            txtPtgPtntNm.Text = Ptg.ptntNm

            ' "18000000" marks an unknown birth date; the picker is cleared instead of parsed,
            ' which would otherwise throw.
            If Ptg.ptntBrthYmd = "18000000" Then

                dtpPtgBirth.Value = Nothing
                dtpPtgBirth.BackColor = Color.Yellow


            Else

                dtpPtgBirth.Value = DateTime.ParseExact(Ptg.ptntBrthYmd, "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)
                dtpPtgBirth.BackColor = Color.White

            End If

            If Ptg.ptntGndrCd = "01" Then

                chkPtgSexM.Checked = True

            ElseIf Ptg.ptntGndrCd = "02" Then

                chkPtgSexF.Checked = True

            End If

            txtPtgChart.Text = Ptg.ptntRgstno

            Call CombJinSet(cmbPtgJin)

            For i As Integer = 0 To cmbPtgJin.Properties.Items.Count - 1

                ' Items read "code name", so the first two characters are the doctor code. For an
                ' item "07 ...", the prefix "07" is compared with clncDeptNm. The first match
                ' wins, and with no match the loop selects nothing.
                If Strings.Left(cmbPtgJin.Properties.Items(i), 2) = Ptg.clncDeptNm Then
                    cmbPtgJin.SelectedIndex = i
                    Exit For
                End If
            Next

            ' These pathogen fields are not filled from PTG, so they always start flagged. The
            ' request and diagnosis dates start at today, and the test-institution code starts
            ' blank.
            txtSpcmnCdListNm.BackColor = Color.Yellow
            txtSpcmnEtcNm.BackColor = Color.Yellow

            txtExmCdListNm.BackColor = Color.Yellow
            txtDtlExmCdListNm.BackColor = Color.Yellow
            txtExmEtcNm.BackColor = Color.Yellow

            txtPtgCode.BackColor = Color.Yellow

            dptRqstYmd.Value = DateTime.Now
            dtpDgnsYmd.Value = DateTime.Now

            txtInisCd.Text = ""
            txtInisPicNm.Text = Ptg.inisPicNm

        End If

    End Sub

    ''' <summary>
    ''' Adds one "code name" item per doctor active today: started on or before today, and either
    ''' with no stop date or stopping today or later. The yyyyMMdd strings compare correctly as
    ''' text; for example "20240105" &lt;= "20240131". Items are appended to whatever the combo
    ''' already holds.
    ''' </summary>
    Private Sub CombJinSet(ComObj As DevExpress.XtraEditors.ComboBoxEdit)

        Dim Sql As String
        Dim DataTable As DataTable
        Dim ToDay As String = DateTime.Now.ToString("yyyyMMdd")
        Sql = String.Format(" SELECT DISTINCT doctor_code, doctor_myung  FROM doctor
             WHERE (( doctor_jungji = '' AND doctor_ymd <= '{0}')  
             OR ( doctor_jungji <> '' AND doctor_ymd <= '{1}' AND doctor_jungji >= '{2}' ))
             ORDER BY doctor_code ASC, doctor_ymd DESC ", ToDay, ToDay, ToDay) ''현재 날자보다 작거나 같고, 정지일이 현재 날자보다 크거나 같은
        DataTable = My_SELECT(myCon, Sql, WSREC.DBDir)
        If DataTable.Rows.Count <> 0 Then

            For Each ROW1 As DataRow In DataTable.Rows

                ComObj.Properties.Items.Add(ROW1("doctor_code") & " " & ROW1("doctor_myung"))

            Next

        End If

    End Sub

    Private Sub frmAddReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        DataLoad(Gubun)

    End Sub

    ''' <summary>
    ''' Cancel is also set by the closing handler; setting it here keeps the exit button's outcome
    ''' explicit before Close.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click

        Cancel = True
        Close()

    End Sub

    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click

        ' OCC or PTG is replaced before validation. A rejected send therefore keeps the rebuilt
        ' object, and a later reset reloads those edited values rather than the ones the form
        ' opened with.
        If Gubun = "0" Then

            OCC = OccDataInput()

            ' AndAlso limits the death checks to the death status; a cause made only of spaces
            ' counts as missing.
            If OCC.ptntDthCd = "20" AndAlso (Trim(OCC.csdth1Cn) = "" Or OCC.dthYmd = "") Then

                Msg("환자상태가 사망인경우, 직접사인과 사망일을 반드시 입력해야합니다!", MessageBoxButtons.OK, 1, "")
                txtCauseDeath.Select()
                Exit Sub

            End If

            ' Relies on OccDataInput writing "" when neither sex option is ticked.
            If OCC.idntUnknwnYn = "Y" AndAlso OCC.ptntGndrCd = "" Then

                Msg("환자의 성별을 체크해주세요!!", MessageBoxButtons.OK, 1, "")
                Exit Sub

            End If


        Else

            PTG = PtgDataInput()

            ' A cleared birth picker formats as "00010101", the yyyyMMdd form of
            ' DateTime.MinValue, so this catches a birth date that was never entered.
            If PTG.ptntBrthYmd = "00010101" Then

                Msg("환자 생년월일을 입력하세요!!", MessageBoxButtons.OK, 1, "")
                dtpPtgBirth.Select()
                Exit Sub

            End If

        End If

        ' Set only after every check passes; the closing handler reads it to decide whether to set
        ' Cancel.
        SendTrue = True

        Close()

    End Sub

    Private Function PtgDataInput() As InfectModel.Pathogen

        Dim R_Data As New InfectModel.Pathogen

        R_Data.certKeyVl = txtPtgToken.Text
        R_Data.certPswdVl = txtPtgTokenPw.Text
        R_Data.instfrfrId = txtPtgYoyangNum.Text
        R_Data.instfrfrPicNm = txtPtgDocNm.Text
        R_Data.ptntNm = txtPtgPtntNm.Text
        ' A birth date that was never set produces "00010101", which the send handler rejects.
        R_Data.ptntBrthYmd = dtpPtgBirth.Value.ToString("yyyyMMdd")

        ' With neither option ticked, ptntGndrCd is not assigned here.
        If chkPtgSexM.Checked = True Then

            R_Data.ptntGndrCd = "01"

        ElseIf chkPtgSexF.Checked = True Then

            R_Data.ptntGndrCd = "02"

        End If

        R_Data.ptntRgstno = txtPtgChart.Text

        ' The two-character doctor code from the selected combo item is resolved, together with
        ' today's date, by jinchalMyungSeek; its result becomes clncDeptNm.
        Dim Doctor As String = Strings.Left(cmbPtgJin.SelectedItem, 2)
        Dim ToDay As String = DateTime.Now.ToString("yyyyMMdd")
        Dim StrMsg As String = ""

        R_Data.clncDeptNm = jinchalMyungSeek(Doctor, ToDay, StrMsg)
        R_Data.spcmnCdListNm = txtSpcmnCdListNm.Text
        R_Data.spcmnEtcNm = txtSpcmnEtcNm.Text

        R_Data.exmntnCdListNm = txtExmCdListNm.Text
        R_Data.dtlExmntnCdListNm = txtDtlExmCdListNm.Text
        R_Data.exmntnEtcNm = txtExmEtcNm.Text

        R_Data.pthgnCd = txtPtgCode.Text
        R_Data.rqstYmd = dptRqstYmd.Value.ToString("yyyyMMdd")
        R_Data.dgnsTmd = dtpDgnsYmd.Value.ToString("yyyyMMdd")

        R_Data.inisCd = txtInisCd.Text
        R_Data.inisPicNm = txtInisPicNm.Text

        Return R_Data

    End Function

    Private Function OccDataInput() As InfectModel.Occurrence

        Dim R_Data As New InfectModel.Occurrence

        R_Data.certKeyVl = txtToken.Text
        R_Data.certPswdVl = txtTokenPw.Text
        R_Data.ptntNm = txtPtntName.Text

        If chkUnknownY.Checked = True Then

            R_Data.idntUnknwnYn = "Y"

        Else

            R_Data.idntUnknwnYn = "N"

        End If

        ' Always joined with dashes, so empty boxes give "--", never "". For example, "010",
        ' "1234" and "5678" give "010-1234-5678".
        R_Data.ptntTelno = txtPhone01.Text + "-" + txtPhone02.Text + "-" + txtPhone03.Text

        If chkFrgnY.Checked = True Then

            R_Data.ptntFrgnrYn = "Y"

        Else

            R_Data.ptntFrgnrYn = "N"

        End If

        R_Data.ptntNtnCd = txtNationCode.Text

        If chkRrnoY.Checked = True Then

            R_Data.ptntRrnoYn = "Y"

        Else

            R_Data.ptntRrnoYn = "N"

        End If

        R_Data.ptntRrno = txtRrNo.Text

        R_Data.ptntPno = txtPassPort.Text

        If chkSexM.Checked = True Then

            R_Data.ptntGndrCd = "01"

        ElseIf chkSexF.Checked = True Then

            R_Data.ptntGndrCd = "02"

        Else

            ' Written explicitly so the send handler can detect a missing sex as "".
            R_Data.ptntGndrCd = ""

        End If

        R_Data.ptntAgeVl = txtAge.Text
        R_Data.ptntRnZip = txtPost.Text
        R_Data.ptntRnAddr = txtAddress.Text

        If chkInDstY.Checked Then

            R_Data.rsdncIndstnctYn = "Y"

        Else

            R_Data.rsdncIndstnctYn = "N"

        End If


        ' The cause and date of death are only filled for the death status. If neither status is
        ' ticked, ptntDthCd stays unassigned.
        If chkLive.Checked = True Then

            R_Data.ptntDthCd = "10"

        ElseIf chkDeath.Checked = True Then

            R_Data.ptntDthCd = "20"
            R_Data.csdth1Cn = txtCauseDeath.Text
            R_Data.dthYmd = dtpDeathYmd.Value.ToString("yyyyMMdd")

        End If

        R_Data.icdCd = txtIcdCode.Text
        R_Data.icdSmptmSignCn = txtIcdSign.Text

        If chkPtntGubun01.Checked = True Then

            R_Data.ptntClsfCd = "01"

        ElseIf chkPtntGubun02.Checked = True Then

            R_Data.ptntClsfCd = "02"

        ElseIf chkPtntGubun03.Checked = True Then

            R_Data.ptntClsfCd = "03"

        End If

        R_Data.dgnsYmd = dtpJinYmd.Value.ToString("yyyyMMdd")

        ' Anything other than Y is sent as "02", even though loading leaves both options unticked
        ' for unknown codes.
        If chkDbtY.Checked = True Then

            R_Data.dbtSmptmCd = "01"

        Else

            R_Data.dbtSmptmCd = "02"

        End If

        R_Data.onstYmd = dtpBalYmd.Value.ToString("yyyyMMdd")

        If chkJinGumsaY.Checked = True Then

            R_Data.dgnsInspExctnCd = "02"

        ElseIf chkJinGumsaN.Checked = True Then

            R_Data.dgnsInspExctnCd = "01"

        End If

        If chkInvrY.Checked = True Then

            R_Data.invrYn = "Y"

        ElseIf chkInvrN.Checked = True Then

            R_Data.invrYn = "N"

        End If

        R_Data.dclrInstId = txtYoyangNum.Text
        R_Data.dclrInstDgnsDrNm = txtDocNm.Text


        Return R_Data

    End Function

    ''' <summary>
    ''' Any close without SendTrue set, including the window's own close box, leaves Cancel True;
    ''' the form then disposes itself.
    ''' </summary>
    Private Sub frmAddReport_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        If SendTrue = False Then

            Cancel = True

        End If

        Dispose()

    End Sub

    ''' <summary>
    ''' The same checkbox unlocks the identifying fields of whichever page is active; every other
    ''' field's state is left alone.
    ''' </summary>
    Private Sub chkOccModify_CheckedChanged(sender As Object, e As EventArgs) Handles chkOccModify.CheckedChanged

        If Gubun = "0" Then

            If chkOccModify.Checked Then

                txtToken.Enabled = True
                txtTokenPw.Enabled = True
                txtPtntName.Enabled = True
                chkUnknownY.Enabled = True
                chkUnknownN.Enabled = True
                chkFrgnY.Enabled = True
                chkFrgnN.Enabled = True
                txtRrNo.Enabled = True
                txtIcdCode.Enabled = True
                txtYoyangNum.Enabled = True

            Else

                txtToken.Enabled = False
                txtTokenPw.Enabled = False
                txtPtntName.Enabled = False
                chkUnknownY.Enabled = False
                chkUnknownN.Enabled = False
                chkFrgnY.Enabled = False
                chkFrgnN.Enabled = False
                txtRrNo.Enabled = False
                txtIcdCode.Enabled = False
                txtYoyangNum.Enabled = False

            End If

        Else

            If chkOccModify.Checked Then

                txtPtgToken.Enabled = True
                txtPtgTokenPw.Enabled = True
                txtPtgYoyangNum.Enabled = True
                txtPtgPtntNm.Enabled = True
                txtPtgChart.Enabled = True

            Else

                txtPtgToken.Enabled = False
                txtPtgTokenPw.Enabled = False
                txtPtgYoyangNum.Enabled = False
                txtPtgPtntNm.Enabled = False
                txtPtgChart.Enabled = False

            End If


        End If


    End Sub

    ''' <summary>
    ''' Init runs first, then DataLoad repopulates the active page from the current OCC or PTG.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click

        Call Init()
        Call DataLoad(Gubun)

    End Sub
End Class
