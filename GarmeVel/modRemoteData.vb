' Keeps the local control-number table in step with the remote e-filing web service and wraps that
' service's calls for the rest of the program. ValidateControlNumbers reads tblControlNumbers
' through the shared Conn and uses AppInfo.FormType to decide which form rows must exist with both
' bounds set. When any row is missing or incomplete, it asks the user, checks connectivity with
' CheckInternetConnection, pulls ranges with GetControlNumbers and saves them through the table
' adapter. Every remote method builds its own service proxy, routes it through the proxy settings
' stored under AppInfo.DataPath, and sends a key from GetWSKey built from the same SSN and PIN it
' passes. Service errors are caught and shown in a message box rather than rethrown, so callers
' only see False, Nothing or an empty string.
Imports GarmeVel.modUtilities
Imports PluginInterfaceIEL.FormType

Module modRemoteData

    ''' <summary>
    ''' This function validates the required control numbers for the form that was created. If the control numbers are not present,
    ''' the user gets an option to either acquire a block of control numbers (in case this is a first time use) or repair the control 
    ''' numbers table for the new form.
    ''' </summary>
    ''' <returns>True will indicate that the control numbers were repaired. False indicates a problem.</returns>
    ''' <remarks></remarks>
    Public Function ValidateControlNumbers() As Boolean
        ' tblControl is filled once and reused for every check below and for the final Update, so
        ' rows added or changed during the repair are saved together in one call.
        Dim tblControl As New dsEntityInfo.tblControlNumbersDataTable
        Dim taControl As New dsEntityInfoTableAdapters.tblControlNumbersTableAdapter
        Dim blnRepair As Boolean

        ' The adapter must run on the application's shared Conn so it reads and writes the same
        ' database that ExecuteSQLStatement changes below.
        taControl.Connection = Conn

        taControl.Fill(tblControl)

        blnRepair = False

        ' Rows with no ControlFrom are deleted directly in the database and the table is filled
        ' again, so the later checks start from the rows that survived the delete.
        If (From n As dsEntityInfo.tblControlNumbersRow In tblControl Where n.IsControlFromNull).Count > 0 Then
            ExecuteSQLStatement("DELETE FROM tblControlNumbers WHERE ControlFrom IS NULL")
            taControl.Fill(tblControl)
        End If

        'Verify the W-2 portion of the 499R-2
        If AppInfo.FormType = FormTypeEnum.W2 Or AppInfo.FormType = 3 Then
            ' The ControlForm names checked here must match the names GetControlNumbers produces,
            ' or the repair loop would add rows these checks never find.
            If (From n As dsEntityInfo.tblControlNumbersRow In tblControl Where n.ControlForm = "tblF499R2W2").Count = 0 Then
                blnRepair = True
            End If

            If (From n As dsEntityInfo.tblControlNumbersRow In tblControl Where n.ControlForm = "tblF499R2cW2c").Count = 0 Then
                blnRepair = True
            End If

        End If

        'Verify the 480.6 portion of the 480.6 installer
        If AppInfo.FormType = FormTypeEnum.F480 Or AppInfo.FormType = 3 Then
            ' The 480 family needs six separate rows, 480.6A through 480.6D plus 480.7C and
            ' 480.7D, each looked up by its exact ControlForm text.
            If (From n As dsEntityInfo.tblControlNumbersRow In tblControl Where n.ControlForm = "480.6A").Count = 0 Then
                blnRepair = True
            End If

            If (From n As dsEntityInfo.tblControlNumbersRow In tblControl Where n.ControlForm = "480.6B").Count = 0 Then
                blnRepair = True
            End If

            If (From n As dsEntityInfo.tblControlNumbersRow In tblControl Where n.ControlForm = "480.6C").Count = 0 Then
                blnRepair = True
            End If

            If (From n As dsEntityInfo.tblControlNumbersRow In tblControl Where n.ControlForm = "480.6D").Count = 0 Then
                blnRepair = True
            End If

            If (From n As dsEntityInfo.tblControlNumbersRow In tblControl Where n.ControlForm = "480.7C").Count = 0 Then
                blnRepair = True
            End If

            If (From n As dsEntityInfo.tblControlNumbersRow In tblControl Where n.ControlForm = "480.7D").Count = 0 Then
                blnRepair = True
            End If

        End If

        'If there were repairs marked as necessary, then attempt to repair the control numbers
        If (From n As dsEntityInfo.tblControlNumbersRow In tblControl Where n.IsControlFromNull Or n.IsControlToNull).Count > 0 Then blnRepair = True

        ' When nothing needs repair the method returns True at once, with no prompt and no network
        ' access.
        If blnRepair Then
            Dim blnValue As Boolean
            blnValue = True

            ' The prompt text is chosen by GetTextLanguage. Answering No returns False and leaves
            ' the table unchanged.
            If MsgBox(GetTextLanguage("The application has detected errors on your control numbers. In order to continue with the Electronic Filing this problem must be repaired. Do you wish to repair it now?", "La aplicación ha detectado errores en sus números de control. Para poder continuar con la Radicación Electrónica este problema debe ser reparado. ¿Desea repararlo ahora?"), MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                ' Connectivity is checked before any credentials are read, so an offline machine
                ' fails here with a friendly message instead of inside the service call.
                If CheckInternetConnection() = False Then
                    MsgBox(GetTextLanguage("Please verify your internet connection and try again.", "Favor de verificar la conexión al Internet y tratar nuevamente."), MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al Usuario"))
                    Return False
                End If

                Try
                    'Connect to the server and get the control numbers
                    Dim tblBasicInfo As New dsEntityInfo.tblBasicInfoDataTable
                    ' The company credentials for the service come from tblBasicInfo on the same
                    ' connection.
                    Dim taBasic As New dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
                    Dim udaControlNumbers() As UserControlNumbers

                    taBasic.Connection = Conn

                    taBasic.Fill(tblBasicInfo)
                    ' Only the first tblBasicInfo row is read, so that table must already hold at
                    ' least one row. An empty table throws an exception, which the Catch below
                    ' turns into a False result.
                    udaControlNumbers = GetControlNumbers(tblBasicInfo(0).CompanyIDNumber, tblBasicInfo(0).AccessCode, AppInfo.FormType)
                    ' Nothing means GetControlNumbers has already shown the error and closed
                    ' frmMain, so this method just reports failure.
                    If udaControlNumbers Is Nothing Then Return False

                    'Validate the new set of control numbers
                    For Each MyControlRange As UserControlNumbers In udaControlNumbers
                        Dim tblTemp As dsEntityInfo.tblControlNumbersRow

                        ' A form with no local row gets a new one. ControlMax starts at
                        ' ControlFrom, so numbering begins at the bottom of the server range, and
                        ' EntityID is fixed at 1.
                        If (From n As dsEntityInfo.tblControlNumbersRow In tblControl Where n.ControlForm = MyControlRange.ControlForm).Count = 0 Then
                            tblTemp = tblControl.NewtblControlNumbersRow
                            tblTemp.ControlForm = MyControlRange.ControlForm
                            tblTemp.ControlFrom = MyControlRange.ControlFrom
                            tblTemp.ControlTo = MyControlRange.ControlTo
                            tblTemp.ControlMax = MyControlRange.ControlFrom
                            tblTemp.EntityID = 1
                            tblControl.Rows.Add(tblTemp)
                        Else
                            ' An existing row is overwritten only when one of its bounds is null.
                            ' A complete row keeps its local values even if the server sent a
                            ' different range.
                            tblTemp = (From n As dsEntityInfo.tblControlNumbersRow In tblControl Where n.ControlForm = MyControlRange.ControlForm).First
                            If tblTemp.IsControlFromNull Or tblTemp.IsControlToNull Then
                                tblTemp.ControlForm = MyControlRange.ControlForm
                                tblTemp.ControlFrom = MyControlRange.ControlFrom
                                tblTemp.ControlTo = MyControlRange.ControlTo
                                tblTemp.ControlMax = MyControlRange.ControlFrom
                            End If
                        End If
                    Next

                    ' This single Update sends both the inserted rows and the modified rows back
                    ' to tblControlNumbers.
                    taControl.Update(tblControl)
                    blnValue = True
                Catch ex As SystemException
                    MsgBox(ex.Message)
                    blnValue = False
                End Try
            Else
                Return False
            End If

            ' The result is True only when the download and Update both completed. The earlier
            ' exits already return False for every other path.
            Return blnValue
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' This function gets the control number ranges assigned by the server for the given form type.
    ''' </summary>
    ''' <returns>The control number ranges for each form.</returns>
    ''' <remarks></remarks>
    Public Function GetControlNumbers(ByVal strSSN As String, ByVal strPIN As String, ByVal intForm As Integer) As UserControlNumbers()
        ' Each call creates a fresh proxy, so proxy settings changed on disk take effect on the
        ' next request without a restart.
        Dim objProxy As New WSIEL_2011.WSIEL_2011
        Dim proxySettings As New VALRENO.Utilities.ProxyManager(AppInfo.DataPath)
        proxySettings.LoadSettings()
        ' If the stored settings ask for a proxy, that configured proxy is used; otherwise the
        ' system default proxy is used.
        If proxySettings.Info.UseProxySettings Then
            objProxy.Proxy = proxySettings.Info.GetWebProxyObject()
        Else
            objProxy.Proxy = System.Net.WebProxy.GetDefaultProxy()
        End If
        Dim str480_6A As String
        Dim str480_6Z As String
        Dim strW2A As String
        Dim strW2Z As String

        Try
            ' The service fills four ByRef strings: the first and last number of the 480 range,
            ' then the first and last of the W-2 range. The strings are copied into the result
            ' without any parsing.
            objProxy.GetControlNumbers_NEW(GetWSKey(strSSN, strPIN), strSSN, strPIN, intForm, str480_6A, str480_6Z, strW2A, strW2Z)
        Catch ex As SystemException
            ' On failure this shows the error, closes frmMain and returns Nothing.
            ' ValidateControlNumbers treats Nothing as a failed repair.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
            frmMain.Close()
            Return Nothing
        End Try

        Dim udcControls As UserControlNumbers()

        ' The two server ranges are spread across every form of the requested type, and several
        ' forms share the same bounds. For example, W2 yields two entries that both carry strW2A
        ' to strW2Z and differ only by form name and by prefix A or B. An intForm that matches no
        ' case leaves udcControls unassigned, so Nothing is returned.
        Select Case intForm
            Case FormTypeEnum.W2  'Form 499R-2
                ReDim udcControls(1)

                udcControls(0).ControlForm = "tblF499R2W2"
                udcControls(0).ControlPrefix = "A"c
                udcControls(0).ControlFrom = strW2A
                udcControls(0).ControlTo = strW2Z
                udcControls(1).ControlForm = "tblF499R2cW2c"
                udcControls(1).ControlPrefix = "B"c
                udcControls(1).ControlFrom = strW2A
                udcControls(1).ControlTo = strW2Z

            ' The six 480 entries all reuse the single 480 range and leave ControlPrefix at its
            ' default value.
            Case FormTypeEnum.F480  'Form 480.6A
                ReDim udcControls(5)

                udcControls(0).ControlForm = "480.6A"
                udcControls(0).ControlFrom = str480_6A
                udcControls(0).ControlTo = str480_6Z
                udcControls(1).ControlForm = "480.6B"
                udcControls(1).ControlFrom = str480_6A
                udcControls(1).ControlTo = str480_6Z
                udcControls(2).ControlForm = "480.6C"
                udcControls(2).ControlFrom = str480_6A
                udcControls(2).ControlTo = str480_6Z
                udcControls(3).ControlForm = "480.6D"
                udcControls(3).ControlFrom = str480_6A
                udcControls(3).ControlTo = str480_6Z
                udcControls(4).ControlForm = "480.7C"
                udcControls(4).ControlFrom = str480_6A
                udcControls(4).ControlTo = str480_6Z
                udcControls(5).ControlForm = "480.7D"
                udcControls(5).ControlFrom = str480_6A
                udcControls(5).ControlTo = str480_6Z

            ' The combined type 3 is the W-2 list followed by the 480 list, so the 480 entries
            ' shift two slots up and the array holds eight elements.
            Case 3  'Form 499R-2/480.6A/480.7AB/480.7C/480.7D
                ReDim udcControls(7)

                udcControls(0).ControlForm = "tblF499R2W2"
                udcControls(0).ControlPrefix = "A"c
                udcControls(0).ControlFrom = strW2A
                udcControls(0).ControlTo = strW2Z
                udcControls(1).ControlForm = "tblF499R2cW2c"
                udcControls(1).ControlPrefix = "B"c
                udcControls(1).ControlFrom = strW2A
                udcControls(1).ControlTo = strW2Z
                udcControls(2).ControlForm = "480.6A"
                udcControls(2).ControlFrom = str480_6A
                udcControls(2).ControlTo = str480_6Z
                udcControls(3).ControlForm = "480.6B"
                udcControls(3).ControlFrom = str480_6A
                udcControls(3).ControlTo = str480_6Z
                udcControls(4).ControlForm = "480.6C"
                udcControls(4).ControlFrom = str480_6A
                udcControls(4).ControlTo = str480_6Z
                udcControls(5).ControlForm = "480.6D"
                udcControls(5).ControlFrom = str480_6A
                udcControls(5).ControlTo = str480_6Z
                udcControls(6).ControlForm = "480.7C"
                udcControls(6).ControlFrom = str480_6A
                udcControls(6).ControlTo = str480_6Z
                udcControls(7).ControlForm = "480.7D"
                udcControls(7).ControlFrom = str480_6A
                udcControls(7).ControlTo = str480_6Z
        End Select

        Return udcControls
    End Function

    ''' <summary> 
    ''' This method checks the EditInfo field from Server Side. If it's True, then User can continue his activities.
    ''' </summary>
    ''' <returns>True if EditInfo flag is True. False otherwise.</returns>
    ''' <remarks></remarks>
    Public Function GetEditInfoFlag(ByVal strSSN As String, ByVal strPIN As String) As Boolean
        ' Proxy setup is the same as in GetControlNumbers. The flag is read fresh from the server
        ' on every call and is not cached.
        Dim objProxy As New WSIEL_2011.WSIEL_2011
        Dim proxySettings As New VALRENO.Utilities.ProxyManager(AppInfo.DataPath)
        proxySettings.LoadSettings()
        If proxySettings.Info.UseProxySettings Then
            objProxy.Proxy = proxySettings.Info.GetWebProxyObject()
        Else
            objProxy.Proxy = System.Net.WebProxy.GetDefaultProxy()
        End If

        Try
            ' Only a True reply from the service gives True. A network error also gives False,
            ' after its message is shown, so callers cannot tell a denied edit from a failed call.
            If objProxy.GetEditInfoFlag(GetWSKey(strSSN, strPIN), strSSN, strPIN) Then
                Return True
            Else
                Return False
            End If
        Catch ex As SystemException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reuses the service's AuthenticateEmployer call but keeps only the company name. The type and
    ''' unlock outputs go into throwaway locals.
    ''' </summary>
    Public Function GetCompanyName(ByVal strSSN As String, ByVal strPIN As String) As String
        Dim strCompany As String = ""
        Dim objProxy As New WSIEL_2011.WSIEL_2011
        Dim proxySettings As New VALRENO.Utilities.ProxyManager(AppInfo.DataPath)
        proxySettings.LoadSettings()
        If proxySettings.Info.UseProxySettings Then
            objProxy.Proxy = proxySettings.Info.GetWebProxyObject()
        Else
            objProxy.Proxy = System.Net.WebProxy.GetDefaultProxy()
        End If
        Dim shortAux As Short
        Dim blnAux1, blnAux2 As Boolean

        Try
            ' The company name comes back through a ByRef argument, so strCompany stays "" unless
            ' the call fills it.
            objProxy.AuthenticateEmployer(GetWSKey(strSSN, strPIN), strSSN, strPIN, strCompany, shortAux, blnAux1, blnAux2)
        Catch ex As SystemException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
        End Try

        ' After an exception the message has already been shown, and the empty string is returned
        ' as the only sign of failure.
        Return strCompany
    End Function

    Public Function AuthenticateFileOpen(ByVal UseDefaultSSN As Boolean) As Boolean

    End Function

    ''' <summary>
    ''' This function displays the login screen for new entities.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function AuthenticateFileNew() As Boolean
        ' Shows the new-entity login as a modal dialog, so the next line runs only after that
        ' dialog closes.
        Dim frmNewLogin As New frmLogin_New

        frmNewLogin.ShowDialog()

        ' Returns UserAuth as it stands once the dialog has closed.
        Return UserAuth
    End Function

    ''' <summary>
    ''' CompanyName, FType, UnlockedFlagW2 and UnlockedFlag480, plus CompleteName for agencies, are
    ''' ByRef outputs filled by the service. They are meaningful only when the result is True.
    ''' </summary>
    Public Function CheckEmployerExistance(ByVal strSSN As String, ByVal strPIN As String, ByRef CompanyName As String, ByRef FType As Short, ByRef UnlockedFlagW2 As Boolean, ByRef UnlockedFlag480 As Boolean, ByVal Agency As Boolean, ByRef CompleteName As String) As Boolean
        Dim objProxy As New WSIEL_2011.WSIEL_2011
        Dim proxySettings As New VALRENO.Utilities.ProxyManager(AppInfo.DataPath)
        proxySettings.LoadSettings()
        If proxySettings.Info.UseProxySettings Then
            objProxy.Proxy = proxySettings.Info.GetWebProxyObject()
        Else
            objProxy.Proxy = System.Net.WebProxy.GetDefaultProxy()
        End If

        Try
            ' Agency picks the agency variant, the only one that also returns CompleteName. In the
            ' employer path CompleteName is left as the caller passed it.
            If Agency Then
                If objProxy.AuthenticateEmployerAgency(GetWSKey(strSSN, strPIN), strSSN, strPIN, CompanyName, FType, UnlockedFlagW2, UnlockedFlag480, CompleteName) Then
                    Return True
                Else
                    Return False
                End If
            Else
                If objProxy.AuthenticateEmployer(GetWSKey(strSSN, strPIN), strSSN, strPIN, CompanyName, FType, UnlockedFlagW2, UnlockedFlag480) Then
                    Return True
                Else
                    Return False
                End If
            End If
        Catch ex As SystemException
            ' Assigning the function name sets the return value. Execution then falls off the end,
            ' so a network error returns False after the message box.
            CheckEmployerExistance = False
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
        End Try
    End Function

    ''' <summary>
    ''' This functions checks if the service is currently up. It checks whether the service is running during the month (not off-season).
    ''' In case the server is down, it presents to the user a dialog with a customized message.
    ''' </summary>
    ''' <returns>True if the service is running, False if it is not.</returns>
    ''' <remarks></remarks>
    Public Function IsServiceAvailable() As Boolean
        ' Asks the server whether e-filing is open for this program, sending the fixed product
        ' code "IEL" and the running assembly's version string.
        Dim objProxy As New WSIEL_2011.WSIEL_2011
        Dim proxySettings As New VALRENO.Utilities.ProxyManager(AppInfo.DataPath)
        proxySettings.LoadSettings()
        If proxySettings.Info.UseProxySettings Then
            objProxy.Proxy = proxySettings.Info.GetWebProxyObject()
        Else
            objProxy.Proxy = System.Net.WebProxy.GetDefaultProxy()
        End If

        Try
            Dim strMessageEng As String = ""
            Dim strMessageSpa As String = ""

            ' When the service says no, it also returns its own English and Spanish explanation,
            ' and the code shows whichever matches AppInfo.Language.
            If objProxy.IsServiceAvailable("IEL", System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString, strMessageEng, strMessageSpa) = False Then
                ' Any language other than EngLang gets the Spanish text.
                Select Case AppInfo.Language
                    Case EngLang
                        MsgBox(strMessageEng, MsgBoxStyle.Critical, "Efile Service")
                    Case Else
                        MsgBox(strMessageSpa, MsgBoxStyle.Critical, "Efile Service")
                End Select
                Return False
            Else
                Return True
            End If
        Catch ex As SystemException
            ' A failed call counts as unavailable: the function returns False after showing the
            ' exception text.
            IsServiceAvailable = False
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
        End Try
    End Function

    ''' <summary>
    ''' This function verifies whether there is an internet connection
    ''' </summary>
    ''' <returns>True if there is an internet connection. False if there isn't</returns>
    ''' <remarks></remarks>
    Public Function CheckInternetConnection() As Boolean
        ' Tests connectivity by calling the service itself rather than a general network check, so
        ' the result also depends on the proxy settings.
        Dim objProxy As New WSIEL_2011.WSIEL_2011
        Dim proxySettings As New VALRENO.Utilities.ProxyManager(AppInfo.DataPath)
        proxySettings.LoadSettings()
        If proxySettings.Info.UseProxySettings Then
            objProxy.Proxy = proxySettings.Info.GetWebProxyObject()
        Else
            objProxy.Proxy = System.Net.WebProxy.GetDefaultProxy()
        End If
        ' strResult starts as "HELLO" and is reset to it on error, so the default can never pass
        ' the "HOLA" test below.
        Dim strResult As String = "HELLO"
        Try
            strResult = objProxy.CheckInternetConnection()
        Catch ex As SystemException
            strResult = "HELLO"
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
        End Try

        ' Only the exact reply "HOLA" counts as connected. Any other reply, or an exception, gives
        ' False.
        If strResult = "HOLA" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' This function verifies whether all forms in a particular account have been created.
    ''' </summary>
    ''' <param name="strSSN">SSN of the company</param>
    ''' <param name="strPIN">PIN of the company</param>
    ''' <param name="intType">0 - No paper form, 1 - 499R-2/W-2c, 2 - 480.6A/7AB/7C/7D, 3 - 499R-2/W-2c/480.6A/480.7A/480.7B/480.7C/480.7D</param>
    ''' <returns>True if the forms have been created.</returns>
    ''' <remarks></remarks>
    Public Function CheckFormsCreated(ByVal strSSN As String, ByVal strPIN As String, ByVal intType As Integer) As Boolean
        ' intType uses the same form-type codes as intForm elsewhere in this module. The server
        ' answers whether the forms for that type are already created.
        Dim objProxy As New WSIEL_2011.WSIEL_2011
        Dim proxySettings As New VALRENO.Utilities.ProxyManager(AppInfo.DataPath)
        proxySettings.LoadSettings()
        If proxySettings.Info.UseProxySettings Then
            objProxy.Proxy = proxySettings.Info.GetWebProxyObject()
        Else
            objProxy.Proxy = System.Net.WebProxy.GetDefaultProxy()
        End If

        Try
            ' As with the other flag checks, False covers both a negative answer and a failed
            ' call, and only the failed call also shows a message.
            If objProxy.VerifyFilesCreated(GetWSKey(strSSN, strPIN), strSSN, strPIN, intType) Then
                Return True
            Else
                Return False
            End If
        Catch ex As SystemException
            CheckFormsCreated = False
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
        End Try
    End Function

    ''' <summary>
    ''' This function marks all forms in a particular account as created on the server.
    ''' The list of control numbers available is returned.
    ''' </summary>
    ''' <param name="strSSN">SSN of the company</param>
    ''' <param name="strPIN">PIN of the company</param>
    ''' <param name="intForm">0 - No paper form, 1 - 499R-2/W-2c, 2 - 480.6A/7AB/7C/7D, 3 - 499R-2/W-2c/480.6A/480.7A/480.7B/480.7C/480.7D</param>
    ''' <param name="ContactPerson">Contact Person name.</param>
    ''' <param name="ContactPhone">Contact phone.</param>
    ''' <remarks></remarks>
    Public Function MarkFilesCreated(ByVal strSSN As String, ByVal strPIN As String, ByVal intForm As Integer, ByVal ContactPerson As String, ByVal ContactPhone As String) As UserControlNumbers()
        ' Records on the server that the forms were created, together with the contact details,
        ' and in the same call receives the control-number ranges.
        Dim objProxy As New WSIEL_2011.WSIEL_2011
        Dim proxySettings As New VALRENO.Utilities.ProxyManager(AppInfo.DataPath)
        proxySettings.LoadSettings()
        If proxySettings.Info.UseProxySettings Then
            objProxy.Proxy = proxySettings.Info.GetWebProxyObject()
        Else
            objProxy.Proxy = System.Net.WebProxy.GetDefaultProxy()
        End If
        Dim str480_6A As String
        Dim str480_6Z As String
        Dim strW2A As String
        Dim strW2Z As String

        Try
            ' The four trailing ByRef strings come back in the same order as in GetControlNumbers:
            ' 480 first and last, then W-2 first and last.
            objProxy.MarkFilesCreated(GetWSKey(strSSN, strPIN), strSSN, strPIN, intForm, ContactPerson, ContactPhone, str480_6A, str480_6Z, strW2A, strW2Z)
        Catch ex As SystemException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
            ' A failed call closes frmMain and returns Nothing, just as GetControlNumbers does.
            frmMain.Close()
            Return Nothing
        End Try

        Dim udcControls() As UserControlNumbers

        ' This mapping is identical to GetControlNumbers, so a form name or prefix changed there
        ' must be changed here too, or the two paths will write different rows.
        Select Case intForm
            Case FormTypeEnum.W2 'Form 499R-2
                ReDim udcControls(1)

                udcControls(0).ControlForm = "tblF499R2W2"
                udcControls(0).ControlPrefix = "A"c
                udcControls(0).ControlFrom = strW2A
                udcControls(0).ControlTo = strW2Z
                udcControls(1).ControlForm = "tblF499R2cW2c"
                udcControls(1).ControlPrefix = "B"c
                udcControls(1).ControlFrom = strW2A
                udcControls(1).ControlTo = strW2Z

            Case FormTypeEnum.F480 'Form 480.6A
                ReDim udcControls(5)

                udcControls(0).ControlForm = "480.6A"
                udcControls(0).ControlFrom = str480_6A
                udcControls(0).ControlTo = str480_6Z
                udcControls(1).ControlForm = "480.6B"
                udcControls(1).ControlFrom = str480_6A
                udcControls(1).ControlTo = str480_6Z
                udcControls(2).ControlForm = "480.6C"
                udcControls(2).ControlFrom = str480_6A
                udcControls(2).ControlTo = str480_6Z
                udcControls(3).ControlForm = "480.6D"
                udcControls(3).ControlFrom = str480_6A
                udcControls(3).ControlTo = str480_6Z
                udcControls(4).ControlForm = "480.7C"
                udcControls(4).ControlFrom = str480_6A
                udcControls(4).ControlTo = str480_6Z
                udcControls(5).ControlForm = "480.7D"
                udcControls(5).ControlFrom = str480_6A
                udcControls(5).ControlTo = str480_6Z

            Case 3 'Form 499R-2/480.6A/480.7AB/480.7C/480.7D
                ReDim udcControls(7)

                udcControls(0).ControlForm = "tblF499R2W2"
                udcControls(0).ControlPrefix = "A"c
                udcControls(0).ControlFrom = strW2A
                udcControls(0).ControlTo = strW2Z
                udcControls(1).ControlForm = "tblF499R2cW2c"
                udcControls(1).ControlPrefix = "B"c
                udcControls(1).ControlFrom = strW2A
                udcControls(1).ControlTo = strW2Z
                udcControls(2).ControlForm = "480.6A"
                udcControls(2).ControlFrom = str480_6A
                udcControls(2).ControlTo = str480_6Z
                udcControls(3).ControlForm = "480.6B"
                udcControls(3).ControlFrom = str480_6A
                udcControls(3).ControlTo = str480_6Z
                udcControls(4).ControlForm = "480.6C"
                udcControls(4).ControlFrom = str480_6A
                udcControls(4).ControlTo = str480_6Z
                udcControls(5).ControlForm = "480.6D"
                udcControls(5).ControlFrom = str480_6A
                udcControls(5).ControlTo = str480_6Z
                udcControls(6).ControlForm = "480.7C"
                udcControls(6).ControlFrom = str480_6A
                udcControls(6).ControlTo = str480_6Z
                udcControls(7).ControlForm = "480.7D"
                udcControls(7).ControlFrom = str480_6A
                udcControls(7).ControlTo = str480_6Z
        End Select

        ' An intForm outside the three handled values leaves the array unassigned, so Nothing is
        ' returned.
        Return udcControls
    End Function

    ''' <summary> 
    ''' This method locks the EditInfo Flag field in Server Side for new entities and when the forms are created.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub LockEditInfoFlag(ByVal strSSN As String, ByVal strPIN As String)
        ' Sets the server-side EditInfo lock for this SSN and PIN. The result is not returned to
        ' the caller.
        Dim objProxy As New WSIEL_2011.WSIEL_2011
        Dim proxySettings As New VALRENO.Utilities.ProxyManager(AppInfo.DataPath)
        proxySettings.LoadSettings()
        If proxySettings.Info.UseProxySettings Then
            objProxy.Proxy = proxySettings.Info.GetWebProxyObject()
        Else
            objProxy.Proxy = System.Net.WebProxy.GetDefaultProxy()
        End If
        Try
            ' Errors are only shown in a message box and not rethrown, so the caller continues
            ' whether or not the lock was applied.
            objProxy.LockEditInfoFlag(GetWSKey(strSSN, strPIN), strSSN, strPIN)
        Catch ex As SystemException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
        End Try
    End Sub
End Module
