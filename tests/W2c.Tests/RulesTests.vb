Imports GarmeVel
Imports Xunit

''' <summary>The rules the jobs rest on: differences, the Treasury records, control numbers.</summary>
Public Class RulesTests

    <Fact>
    Public Sub DifferenceIsCorrectedMinusOriginalAndAnUnflaggedBoxIsCleared()
        Using w As New W2cFile
            Dim id = w.AddW2c("581234567", "TORRES", 1000, 1200)
            ' Wages are unflagged and commissions go from 100 to 300.
            w.Sql("UPDATE tblF499R2cW2c SET WagesFlag = 0, CommissionsFlag = 1, Commissions = 100, CommissionsCorr = 300")
            Dim row = New frmF499R2C_rev0911(w.TaxReturn, id).DsClientData.tblF499R2cW2c(0)
            ' The unflagged wages are cleared to 0 with no difference, and the commissions
            ' difference is 300 - 100 = 200. 1300 equals the wages' original 1000 plus the
            ' corrected 300.
            Assert.Equal({0D, 0D, 200D, 1300D}, {row.WagesCorr, row.WagesDiff, row.CommissionsDiff, row.TotalWagesCorr})
        End Using
    End Sub

    <Fact>
    Public Sub TreasuryRecordsAre550CharactersAndRfCountsTheForms()
        Using w As New W2cFile
            w.AddW2c("581234567", "TORRES", 1000, 1200)
            w.AddW2c("582345678", "ORTIZ", 2000, 2500)
            ' Only ORTIZ is marked as a corrected Social Security number.
            w.Sql("UPDATE tblF499R2cW2c SET SocSecIncorrFlag = 1 WHERE LastFather = 'ORTIZ'")
            w.AddR3AndRange()
            Dim lines = w.Plugin.GetElectronicFileData(w.TaxReturn).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            ' The file has two opening lines, four lines per correction and one RF line: 2 + 8 + 1
            ' = 11.
            Assert.Equal(2 + 4 * 2 + 1, lines.Length)
            Assert.All(lines, Sub(l) Assert.Equal(550, l.Length))
            ' RF carries the number of corrections, two, in nine digits.
            Assert.Equal("RF000000002", lines.Last().Substring(0, 11))
            ' The original SSN goes in E0 only when it was the one corrected.
            Assert.Equal({"E0         ", "E0582345678"}, lines.Where(Function(l) l.StartsWith("E0")).Select(Function(l) l.Substring(0, 11)))
        End Using
    End Sub

    <Fact>
    Public Sub ControlNumbersFollowTheRangeAndATooSmallRangeStopsFiling()
        Using w As New W2cFile
            w.AddW2c("581234567", "TORRES", 1000, 1200)
            w.AddW2c("582345678", "ORTIZ", 2000, 2500)
            ' A range from 100 to 100 holds one number for two corrections.
            w.Sql("INSERT INTO tblControlNumbers (ControlForm, ControlFrom, ControlTo, ControlMax, EntityID) VALUES ('tblF499R2cW2c', '100', '100', '100', 1);")
            ' AssignControlNumbers returns False when the range is too small.
            Assert.False(New ControlNumbers(w.TaxReturn).AssignControlNumbers())
            w.Sql("UPDATE tblControlNumbers SET ControlTo = '199'")
            Assert.True(New ControlNumbers(w.TaxReturn).AssignControlNumbers())
            ' Taken in order of corrected number, the corrections get 100 and 101, and ControlMax
            ' moves on to 102.
            Assert.Equal("000000100,000000101|000000102", w.Scalar("SELECT GROUP_CONCAT(ControlNumberCorr) FROM (SELECT ControlNumberCorr FROM tblF499R2cW2c ORDER BY SocialSecurityNoCorr)") & "|" & w.Scalar("SELECT ControlMax FROM tblControlNumbers").ToString)
        End Using
    End Sub
End Class
