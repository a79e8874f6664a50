Imports System.IO
Imports GarmeVel
Imports Xunit

''' <summary>Starts the WSIEL_2011 stand-in on a free loopback port with a fresh state and points the program's URL setting at it.</summary>
Public Class StandInFixture
    Implements IDisposable

    Private ReadOnly Server As WSIELStandIn.StandInServer
    ''' <summary>
    ''' A fresh folder per fixture holds the server's state and serves as the program's data path.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "WSIEL.Tests." & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Folder)
        ' The server reads its employers from the XML copied to the output folder and keeps its
        ' state in Folder.
        Server = New WSIELStandIn.StandInServer(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WSIELStandIn.employers.xml"), Folder)
        ' Port 0 makes the system pick a free loopback port. The listener is stopped to free that
        ' port for the server.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Server.Start(port)
        ' The program's web service URL setting is pointed at the local server for this process.
        GarmeVel.My.MySettings.Default("W2INF2011_WSIEL_2010_WSIEL_2010") = "http://127.0.0.1:" & port & "/WSIEL_2011.asmx"
        modUtilities.AppInfo.DataPath = Folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The server is stopped before its folder is deleted with everything in it.
        Server.Stop()
        Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>The program's own remote calls (modRemoteData, and the WSIEL_2011 client as the main menu fills it) against the stand-in.</summary>
Public Class RemoteDataTests
    Implements IClassFixture(Of StandInFixture)

    ''' <summary>
    ''' xUnit builds one fixture for the whole class and disposes it after the last test, so every
    ''' test here talks to the same server and state.
    ''' </summary>
    Public Sub New(ByVal fixture As StandInFixture)
    End Sub

    <Fact>
    Public Sub LoginAcceptsARegisteredEmployerAndRefusesOthers()
        ' These are handed ByRef and filled by CheckEmployerExistance.
        Dim name As String = "", formType As Short, unlockedW2, unlocked480 As Boolean, completeName As String = Nothing
        Assert.True(modRemoteData.CheckInternetConnection())
        Assert.True(modRemoteData.IsServiceAvailable())

        ' The right PIN returns True with the company name and form type 1.
        Assert.True(modRemoteData.CheckEmployerExistance("660000001", "12345", name, formType, unlockedW2, unlocked480, False, completeName))
        Assert.Equal("EMPRESAS EJEMPLO INC", name)
        Assert.Equal(1S, formType)
        ' A wrong PIN and an unknown ID number each return False.
        Assert.False(modRemoteData.CheckEmployerExistance("660000001", "12346", name, formType, unlockedW2, unlocked480, False, completeName))
        Assert.False(modRemoteData.CheckEmployerExistance("660000009", "12345", name, formType, unlockedW2, unlocked480, False, completeName))

        ' The agency logs in through AuthenticateEmployerAgency, which also hands back its complete name.
        Assert.True(modRemoteData.CheckEmployerExistance("660433481", "24680", name, formType, unlockedW2, unlocked480, True, completeName))
        Assert.Equal("AGENCIA GUBERNAMENTAL DE EJEMPLO", completeName)
    End Sub

    <Fact>
    Public Sub ControlNumberRangesAreHandedOutOnce()
        ' Before anything is marked, the employer has no forms on record.
        Assert.False(modRemoteData.CheckFormsCreated("660000002", "AB3C9", 3))
        Dim given() As modUtilities.UserControlNumbers = modRemoteData.MarkFilesCreated("660000002", "AB3C9", 3, "JUAN DEL PUEBLO", "7875550000")
        Assert.True(modRemoteData.CheckFormsCreated("660000002", "AB3C9", 3))

        ' Ranges come back for eight forms in this order. The W-2 and W-2c share a starting
        ' number, while 480.6A has its own.
        Assert.Equal({"tblF499R2W2", "tblF499R2cW2c", "480.6A", "480.6B", "480.6C", "480.6D", "480.7C", "480.7D"}, given.Select(Function(c) c.ControlForm))
        Assert.Equal(given(0).ControlFrom, given(1).ControlFrom)
        Assert.NotEqual(given(0).ControlFrom, given(2).ControlFrom)
        ' A repair asks again and gets the same ranges; another employer gets a range of its own.
        Assert.Equal(given, modRemoteData.GetControlNumbers("660000002", "AB3C9", 3))
        Assert.NotEqual(given(0).ControlFrom, modRemoteData.GetControlNumbers("660000001", "12345", 1)(0).ControlFrom)
    End Sub

    <Fact>
    Public Sub AFilingIsConfirmedWhenItsRecordsAddUp()
        ' Filled as frmMainMenu.ElectronicFiling_W2Web fills it: one detail per line, TotalRecords counts the RW lines.
        Dim master As New WSIEL_2011.EFileMaster With {.FormType = WSIEL_2011.FormTypeEnum.W2}
        ' Each detail line is numbered from one and padded to ten digits, so the first is
        ' "0000000001". Its data is the record kind in braces.
        master.FilingDetail = {"RA", "RE", "RW", "RW", "RT", "RF"}.Select(
            Function(r, i) New WSIEL_2011.EFileDetail With {.ElectronicFilingRecord = r, .ElectronicFilingData = "{" & r & "}", .SequenceNumber = (i + 1).ToString().PadLeft(10, "0"c)}).ToArray()
        master.TotalRecords = 2
        ' The key is derived from the ID number and PIN by GetWSKey.
        Dim info As New WSIEL_2011.EFileInformation With {.CompanyIDNumber = "660000001", .CompanyName = "EMPRESAS EJEMPLO INC", .EmployerPIN = "12345",
            .WSKey = modUtilities.GetWSKey("660000001", "12345"), .FilingMaster = {master}}
        Dim service As New WSIEL_2011.WSIEL_2011

        ' The service returns one confirmation for each filing master sent.
        Dim confirmation As WSIEL_2011.EFileConfirmation = service.SendElectronicFile(info)(0)
        Assert.False(confirmation.HasError)
        Assert.True(confirmation.ConfirmationNumber > 0)
        Assert.Equal(2, confirmation.TotalRecords)

        ' A count that does not match the two RW lines is refused.
        master.TotalRecords = 3
        Assert.True(service.SendElectronicFile(info)(0).HasError)
        master.TotalRecords = 2
        ' The PIN changes while the key stays the one built from "12345", and that filing is
        ' refused as well.
        info.EmployerPIN = "54321"
        Assert.True(service.SendElectronicFile(info)(0).HasError)
    End Sub
End Class
