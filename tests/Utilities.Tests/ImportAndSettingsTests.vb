Imports System.IO
Imports NPOI.XSSF.UserModel
Imports VALRENO.Utilities
Imports ETSettingsType
Imports Xunit

Public Class ImportAndSettingsTests

    Private Shared Function TempDir() As String
        Dim d = Path.Combine(Path.GetTempPath(), "utiltests_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ''' <summary>
    ''' Builds a one-sheet workbook with a header row (Name, Amount) and one data row, in a fresh
    ''' temp folder each call.
    ''' </summary>
    Private Shared Function MakeSheet() As String
        Dim file = Path.Combine(TempDir(), "payees.xlsx")
        Dim wb As New XSSFWorkbook()
        Dim sh = wb.CreateSheet("Payees")
        Dim head = sh.CreateRow(0)
        head.CreateCell(0).SetCellValue("Name")
        head.CreateCell(1).SetCellValue("Amount")
        Dim r = sh.CreateRow(1)
        r.CreateCell(0).SetCellValue("Rosa")
        r.CreateCell(1).SetCellValue(12.5)
        Using fs = IO.File.Create(file)
            wb.Write(fs)
        End Using
        Return file
    End Function

    <Fact>
    Public Sub ImportFromExcel_ReadsSheetAndChecksLayout()
        ' HDR.Yes takes the first sheet row as the column names.
        Dim imp As New ImportFromExcel(Nothing, HDR.Yes)
        imp.ImportData(MakeSheet())
        Assert.True(imp.Imported)
        Dim layout As New DataTable()
        layout.Columns.Add("NAME", GetType(String))
        layout.Columns.Add("Amount", GetType(Decimal))
        ' The layout spells the column "NAME" in a different case and still passes, so names match
        ' case-insensitively. Loading the imported rows into the layout then turns the numeric
        ' cell into Decimal 12.5.
        Assert.True(imp.IsValidLayout(layout))
        layout.Load(imp.theData.CreateDataReader())
        Assert.Equal(12.5D, layout.Rows(0)("Amount"))
        layout.Columns.Add("SSN", GetType(String))
        ' A layout column absent from the sheet fails the check, and MissingColumns names it.
        Assert.False(imp.IsValidLayout(layout))
        Assert.Equal("SSN", imp.MissingColumns)
    End Sub

    <Fact>
    Public Sub ImportFromExcel_NoHeaderAndBadFile()
        Dim imp As New ImportFromExcel(Nothing, HDR.No)
        imp.ImportData(MakeSheet())
        ' With HDR.No the columns get generated names starting at F1, and the header row is read
        ' as data.
        Assert.Equal("Name", imp.theData.Rows(0)("F1"))
        Dim bad = Path.Combine(TempDir(), "bad.xlsx")
        File.WriteAllText(bad, "not a workbook")
        ' A file that isn't a workbook doesn't throw: Imported becomes False, HasErrors True, and
        ' the exception is kept in returnedException.
        imp.ImportData(bad)
        Assert.False(imp.Imported)
        Assert.True(imp.HasErrors)
        Assert.NotNull(imp.returnedException)
    End Sub

    <Fact>
    Public Sub SettingsFiles_SaveAndLoad()
        Dim dir = TempDir()
        ' The settings folder is a shared default setting, so this assignment applies to every
        ' settings file created afterwards in the process.
        ETSettingsType.My.MySettings.Default.SettingsFolderPath = dir
        Dim info As New InformativeSettingsFile()
        ' No file exists yet, but Load still returns True with defaults, and the round behavior
        ' defaults to Truncate. Save then creates T1\Settings\T1INFO.set under the folder.
        Assert.True(info.Load("T1"))
        Assert.Equal(RoundBehaviorENUM.Truncate, info.SettingsInfo.RoundBehavior)
        info.SettingsInfo.RoundBehavior = RoundBehaviorENUM.Round
        info.SettingsInfo.Watermark.WatermarkText = "DRAFT"
        Assert.True(info.Save())
        Assert.True(File.Exists(Path.Combine(dir, "T1", "Settings", "T1INFO.set")))
        Dim again As New InformativeSettingsFile()
        Assert.True(again.Load("T1"))
        Assert.Equal(RoundBehaviorENUM.Round, again.SettingsInfo.RoundBehavior)
        Assert.Equal("DRAFT", again.SettingsInfo.Watermark.WatermarkText)

        Dim indi As New IndividualSettingsFile()
        indi.Load("T1")
        ' The password must not appear as typed in T1INDI.set, yet a fresh load returns it, so it
        ' is transformed on save and restored on load.
        indi.SettingsInfo.EfileUserInformation.UserPassword.StringValue = "s3cret"
        indi.Save()
        Assert.DoesNotContain("s3cret", File.ReadAllText(Path.Combine(dir, "T1", "Settings", "T1INDI.set")))
        Dim indi2 As New IndividualSettingsFile()
        indi2.Load("T1")
        Assert.Equal("s3cret", indi2.SettingsInfo.EfileUserInformation.UserPassword.StringValue)

        Dim prepPath = Path.Combine(dir, "prep.set")
        Dim prep As New PreparerFile()
        ' PreparerFile is loaded from an explicit path rather than a company code. A missing file
        ' still leaves SettingsInfo ready to fill, and the specialist list survives the round
        ' trip.
        prep.Load(prepPath)
        prep.SettingsInfo.City = "Ponce"
        prep.SettingsInfo.SpecialistsInfo.Add(New SpecialistInfo With {.SpecialistName = "Ana", .SpecialistRegisterNumber = "77"})
        prep.Save()
        Dim prep2 As New PreparerFile()
        prep2.Load(prepPath)
        Assert.Equal("Ponce", prep2.SettingsInfo.City)
        Assert.Equal("77", prep2.SettingsInfo.SpecialistsInfo.Single().SpecialistRegisterNumber)
    End Sub

    <Fact>
    Public Sub SettingsFiles_BrokenFileIsSavedOverAfterItsLoadFails()
        Dim prepPath = Path.Combine(TempDir(), "prep.set")
        ' Truncated XML makes Load return False, but SettingsInfo stays usable and Save rewrites
        ' the file. LastErrorMsg is shown as the failure message if Save fails.
        File.WriteAllText(prepPath, "<PreparerFile><SettingsInfo>")
        Dim prep As New PreparerFile()
        Assert.False(prep.Load(prepPath))
        prep.SettingsInfo.City = "Ponce"
        Assert.True(prep.Save(), prep.LastErrorMsg)
        Dim again As New PreparerFile()
        Assert.True(again.Load(prepPath))
        Assert.Equal("Ponce", again.SettingsInfo.City)
    End Sub

    <Fact>
    Public Sub ProxyManager_SavesUnderDataPathAndBuildsProxy()
        Dim dir = TempDir()
        ' The constructor takes the folder the settings live under, so a second manager on the
        ' same folder reads what the first one saved.
        Dim pm As New ProxyManager(dir)
        pm.LoadSettings()
        pm.Info.UseProxySettings = True
        pm.Info.Address = "127.0.0.1"
        pm.Info.Port = "3128"
        pm.Info.UserName = "u"
        pm.Info.Password.StringValue = "pw"
        Assert.True(pm.SaveSettings())
        Dim pm2 As New ProxyManager(dir)
        pm2.LoadSettings()
        Assert.True(pm2.Info.UseProxySettings)
        ' The port is held as text and comes back as the integer port of the proxy address. The
        ' user name and password become the proxy's NetworkCredential.
        Dim proxy = pm2.Info.GetWebProxyObject()
        Assert.Equal(3128, proxy.Address.Port)
        Assert.Equal("pw", CType(proxy.Credentials, Net.NetworkCredential).Password)
    End Sub

    <Fact>
    Public Sub EncryptString_RoundTripWithItsKeyOnly()
        ' The constructor key drives both directions: the same key restores the value, while a
        ' different key ends in an exception rather than returning wrong text.
        Dim enc As New EncryptString("KEY_A")
        Dim secret = enc.EncryptData("123-45-6789")
        Assert.NotEqual("123-45-6789", secret)
        Assert.Equal("123-45-6789", New EncryptString("KEY_A").DecryptData(secret))
        Assert.ThrowsAny(Of Exception)(Function() New EncryptString("KEY_B").DecryptData(secret))
    End Sub
End Class
