Imports System.IO
Imports System.Data.OleDb
Imports GarmeVel
Imports Xunit

''' <summary>
''' The host's jobs through its own code: a new company file, the open check and the menu counts.
''' </summary>
Public Class HostTests

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "HostTests_" & Guid.NewGuid.ToString("N"))

    ''' <summary>A confirmed company as login and wizard leave it, saved as a new company file.</summary>
    Private Function CreateCompany(ByVal ein As String, ByVal pin As String) As dsEntityInfo.tblBasicInfoDataTable
        ' The test folder is made here and set as both the default data path and the app info's
        ' data path before the save, so SaveNewCompany writes the company file into it and later
        ' lookups read from the same place.
        Directory.CreateDirectory(Folder)
        modUtilities.DefaultDataPath = Folder
        modUtilities.AppInfo.DataPath = Folder
        Dim info As New dsEntityInfo.tblBasicInfoDataTable
        Dim row As dsEntityInfo.tblBasicInfoRow = info.NewtblBasicInfoRow
        ' The row holds the values the login and wizard leave for a confirmed company;
        ' CreatedFileHoldsTheConfirmedCompany reads them back from the file, including the city,
        ' zip and phone under other column names.
        row.EntityID = 1
        row.CompanyName = "EMPRESAS EJEMPLO INC"
        row.CompanyIDNumber = ein
        row.AccessCode = pin
        row.CompanyPostalAddress1 = "CALLE UNO 123"
        row.CompanyPostalCity = "SAN JUAN"
        row.CompanyPostalState = "PR"
        row.CompanyPostalZip = "00901"
        row.PhoneNumber = "7875551234"
        row.FormType = 1
        info.Rows.Add(row)
        ' The save is asserted here, so a failed save stops the calling test at its cause rather
        ' than at a later missing file or empty table.
        Assert.True(modFileStructure.SaveNewCompany(info))
        Return info
    End Function

    ''' <summary>
    ''' The new file is named by the EIN plus the application's file extension, and saving it makes
    ''' that EIN the last open company.
    ''' </summary>
    <Fact>
    Public Sub CreatedFileHoldsTheConfirmedCompany()
        CreateCompany("660000001", "12345")
        Assert.True(File.Exists(Path.Combine(Folder, "660000001" & modUtilities.FileExtension)))
        Assert.Equal("660000001", modUtilities.AppInfo.LastOpen)

        Dim stored As New dsEntityInfo.tblBasicInfoDataTable
        Dim ta As New dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
        ' The adapter gets a connection opened straight on the new file, so the rows checked are
        ' the ones written to disk.
        ta.Connection = New OleDbConnection(modUtilities.GetConnectionString(Path.Combine(Folder, "660000001" & modUtilities.FileExtension)))
        ta.Fill(stored)
        Assert.Equal(1, stored.Count)
        Assert.Equal("EMPRESAS EJEMPLO INC", stored(0).CompanyName)
        Assert.Equal("12345", stored(0).AccessCode)
        Assert.Equal(CShort(1), stored(0).FormType)
        ' The postal address is taken from the confirmed company address.
        Assert.Equal("SAN JUAN", stored(0).PostalCity)
        Assert.Equal("00901", stored(0).PostalZipCode)
        ' The tax year the 480 summary records carry.
        Assert.Equal("2011", stored(0).CompanyTaxYear)
        ' The phone the returns' e-file records read.
        Assert.Equal("7875551234", stored(0).CompanyPhone)
        ' A second company file under the same EIN is refused (its message box is answered).
        CloseMessageBoxes()
        ' CloseMessageBoxes is armed first because CreateNewCompany shows a message box for the
        ' existing EIN, and that box's own loop would otherwise hold the test until someone
        ' answers it.
        Assert.False(modFileStructure.CreateNewCompany("660000001", "1"))
    End Sub

    ''' <summary>
    ''' A wrong PIN and an EIN with no file each end Cancel; the right PIN typed in lower case opens
    ''' (OK), so the test expects the PIN check to ignore case.
    ''' </summary>
    <Fact>
    Public Sub OpenChecksEinAndPin()
        CreateCompany("660000002", "ABCDE")
        Assert.Equal(DialogResult.Cancel, TryOpen("660000002", "WRONG"))
        Assert.Equal(DialogResult.Cancel, TryOpen("660000009", "ABCDE"))
        Assert.Equal(DialogResult.OK, TryOpen("660000002", "abcde"))
    End Sub

    <Fact>
    Public Sub MenuCountsReadWhatIsStored()
        CreateCompany("660000003", "12345")
        ' Three W-2 rows for entity 1: one e-filed and two not, so the menu should show 1 e-filed,
        ' 2 not e-filed and 3 in total.
        modUtilities.ExecuteSQLStatement("INSERT INTO tblF499R2W2 (EntityID, EFiled) VALUES (1, True)")
        modUtilities.ExecuteSQLStatement("INSERT INTO tblF499R2W2 (EntityID, EFiled) VALUES (1, False)")
        modUtilities.ExecuteSQLStatement("INSERT INTO tblF499R2W2 (EntityID, EFiled) VALUES (1, False)")
        ' One 480.6X row of type '3', not e-filed: the menu is expected to count it in the 480.6B
        ' total (1) and to show no e-filed 480.6A (0).
        modUtilities.ExecuteSQLStatement("INSERT INTO tblF4806X (EntityID, F4806XType, Efiled) VALUES (1, '3', False)")
        Using menu As New frmMainMenu
            ' SetAmounts is called directly, so the labels are filled without the menu being
            ' shown.
            menu.SetAmounts()
            Assert.Equal("1", menu.lblW2EF.Text)
            Assert.Equal("2", menu.lblW2NotEF.Text)
            Assert.Equal("3", menu.lblW2Total.Text)
            Assert.Equal("0", menu.lbl4806AEF.Text)
            Assert.Equal("1", menu.lbl4806BTotal.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The parent is an MDI container of fixed client size and is shown, so its children get real
    ''' screen positions to compare.
    ''' </summary>
    <Fact>
    Public Sub MainMenuOpensInTheSamePlaceEachRound()
        CreateCompany("660000004", "12345")
        Using parent As New Form With {.IsMdiContainer = True, .ClientSize = New Size(1000, 720)}
            parent.Show()
            ' Each round as Main.OpenMain and the menu's Close leave it: a new menu in the same window.
            Dim places As New List(Of Point)
            ' Five menus are opened and closed one after another; every location must equal the
            ' first, so a layout that moves each new MDI child along would fail from round 2.
            For round As Integer = 1 To 5
                Dim menu As New frmMainMenu With {.MdiParent = parent}
                menu.Show()
                places.Add(menu.Location)
                menu.Close()
            Next
            Assert.All(places, Sub(p) Assert.Equal(places(0), p))
        End Using
    End Sub

    <Fact>
    Public Sub ManualOfTheLanguageIsHandedToTheDesktopsOpener()
        ' An opener on PATH in place of the desktop's (xdg-open) notes the file it is given.
        Directory.CreateDirectory(Folder)
        Dim opener As String = Path.Combine(Folder, "xdg-open"), opened As String = Path.Combine(Folder, "opened.txt")
        ' The script writes its first argument with printf '%s', which adds no newline, so
        ' opened.txt holds exactly the path the opener was given.
        File.WriteAllText(opener, "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > '" & opened & "'" & vbLf)
        ' chmod is waited on so the script can run before the button is clicked.
        Process.Start("chmod", "+x """ & opener & """").WaitForExit()
        Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
        ' Putting the folder before the old PATH makes this script the xdg-open that is found
        ' first.
        Environment.SetEnvironmentVariable("PATH", Folder & Path.PathSeparator & oldPath)
        ' Spanish is chosen so the button hands over the Spanish manual, Manual_ESP.pdf.
        modUtilities.AppInfo.Language = modUtilities.SpaLang
        Try
            Using start As New frmCopyRight
                start.Show()
                ' Armed after Show and before the click, so any message box the start form or the
                ' click shows is answered and does not block the test in its loop.
                CloseMessageBoxes()
                start.btnUserManual.PerformClick()
                Dim waited As New Stopwatch
                waited.Start()
                ' The opener runs as a separate process, so the test polls for its output for up
                ' to 5 seconds, pumping messages every 50 ms.
                While Not File.Exists(opened) AndAlso waited.ElapsedMilliseconds < 5000
                    Application.DoEvents()
                    Threading.Thread.Sleep(50)
                End While
            End Using
        Finally
            ' PATH is restored in Finally, so the script stays on PATH only for this test even if
            ' the form throws.
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
        Assert.True(File.Exists(opened), "the manual was not handed on")
        Assert.Equal(Path.Combine(Application.StartupPath, "Manuals", "Manual_ESP.pdf"), File.ReadAllText(opened))
        ' The build ships the manual there.
        Assert.True(File.Exists(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "Manuals", "Manual_ESP.pdf")))
    End Sub

    <Fact>
    Public Sub WizardSaysWhyAStateWithADigitIsRefused()
        Dim info As New dsEntityInfo.tblBasicInfoDataTable
        Dim row As dsEntityInfo.tblBasicInfoRow = info.NewtblBasicInfoRow
        row.EntityID = 1
        row.CompanyName = "EMPRESAS EJEMPLO INC"
        row.CompanyIDNumber = "660000001"
        row.AccessCode = "12345"
        info.Rows.Add(row)
        ' English is chosen so the error text compared below is the English message.
        modUtilities.AppInfo.Language = modUtilities.EngLang
        Using window As New Form, wizard As New ctrlBasicInfoNew(info)
            window.Controls.Add(wizard)
            window.Show()
            ' "P1" has two characters but one is a digit, so ValidInformation must refuse it and
            ' set the error provider's text on the state box.
            wizard.CompanyState.Text = "P1"
            Assert.False(wizard.ValidInformation())
            Assert.Equal("Please enter a valid state.", wizard.VALRENOError.GetError(wizard.CompanyState))
        End Using
    End Sub

    ''' <summary>
    ''' The form is shown, given the EIN and PIN, and the answerer is armed before Enter is clicked;
    ''' DialogResult is read inside the Using, before the form is disposed.
    ''' </summary>
    Private Function TryOpen(ByVal ein As String, ByVal pin As String) As DialogResult
        Using login As New frmLogin_Open
            login.Show()
            login.txtSSN.Text = ein
            login.txtPIN.Text = pin
            CloseMessageBoxes()
            login.btnEnter.PerformClick()
            Return login.DialogResult
        End Using
    End Function

    ''' <summary>Answers the next message boxes the code shows (they run their own message loop).</summary>
    Private Sub CloseMessageBoxes()
        ' A WinForms timer ticks on the UI thread, which keeps running inside a message box's own
        ' loop, so the tick can close the box; it stops on the first tick that finds a box, so
        ' each call covers the boxes open at that moment and a later box needs another call.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType.Name.Contains("MessageBox") Then f.Close() : t.Stop()
                               Next
                           End Sub
        t.Start()
    End Sub

End Class
