Imports cspModCommon

' The register's records and the reply and text helpers that the reports rest on.
Public Class CoreTests
    ''' <summary>
    ''' Each test opens the shared connection only when none exists yet, then reloads the settings,
    ''' so every fact starts from what the database holds.
    ''' </summary>
    Public Sub New()
        Db.Open()
    End Sub

    ''' <summary>
    ''' ilReadFromAuto returns True and fills the record when the il_auto exists. For -1 it returns
    ''' False and Chart ends empty, so a failed read does not leave the earlier row's values behind.
    ''' </summary>
    <Fact> Public Sub ilReadFromAutoReadsTheRowOrReportsNone()
        Dim auto = AddEntry("T-READ")
        Dim r As New modInfectManagement.infectListRecord
        Assert.True(modInfectManagement.ilReadFromAuto(auto, r))
        Assert.Equal("T-READ", r.Chart)
        Assert.Equal("장티푸스", r.infectName)
        Assert.False(modInfectManagement.ilReadFromAuto(-1, r))
        Assert.Equal("", r.Chart)
    End Sub

    <Fact> Public Sub xmlValueSeekTakesTheFirstTaggedValue()
        ' When the tag occurs twice, the first value is returned. A reply without the tag gives an
        ' empty string, not Nothing.
        Assert.Equal("3001", modInfectManagement.xmlValueSeek("<r><code>3001</code><code>1</code></r>", "<code>", "</code>"))
        Assert.Equal("", modInfectManagement.xmlValueSeek("<r>201</r>", "<code>", "</code>"))
    End Sub

    <Fact> Public Sub errorMessageSeekReadsTheCodeUnderItsType()
        ' The same code 4003 maps to different field names under different types. An unknown type
        ' gives "".
        Assert.Equal("환자수", modInfectManagement.errorMessageSeek("21", "4003"))
        Assert.Equal("이상 합계 수", modInfectManagement.errorMessageSeek("23", "4003"))
        Assert.Equal("", modInfectManagement.errorMessageSeek("99", "4003"))
    End Sub

    <Fact> Public Sub UrlEncodeEscapesKoreanSpaceAndPercent()
        ' UTF-8 bytes are escaped in lowercase hex, the space becomes "+", and "%" itself becomes
        ' %25.
        Assert.Equal("%ea%b0%80+%25", modInfectManagement.UrlEncode("가 %", System.Text.Encoding.UTF8))
    End Sub

    ''' <summary>
    ''' DeleteInfect sets il_dc to "1" instead of removing the row. completeChk is True for an entry
    ''' whose il_check2 is "1".
    ''' </summary>
    <Fact> Public Sub DeleteInfectKeepsTheRowAndCompleteChkSeesReports()
        Dim open = AddEntry("T-OPEN")
        Dim reported = AddEntry("T-DONE", check2:="1")
        Assert.False(InfectListRepository.completeChk(open))
        Assert.True(InfectListRepository.completeChk(reported))
        InfectListRepository.DeleteInfect(open)
        Assert.Equal("1", Db.Value("SELECT il_dc FROM infectlist WHERE il_auto = @p0", open))
    End Sub
End Class
