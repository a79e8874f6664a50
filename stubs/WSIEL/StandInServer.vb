' Stand-in for the tax authority's web service WSIEL_2011, which can't be had here. A small SOAP 1.1 server
' (HttpListener on 127.0.0.1) that answers the methods the program's client (015 WSIEL_2011) calls, in the
' namespace that client expects, from its own data: the employers registered in WSIELStandIn.employers.xml,
' and the control-number ranges, edit flags and filings it remembers in WSIELStandIn.state.xml. The encrypted
' WSKey the client sends is neither decoded nor checked.
Imports System.Xml
Imports System.Xml.Linq

Public Class StandInServer

    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly Ns As XNamespace = "http://tempuri.org/WSIEL_2011/WSIEL_2011"

    Private ReadOnly Data As XElement
    Private ReadOnly StateFile As String
    Private ReadOnly State As XElement
    Private Listener As HttpListener

    ''' <summary>Where each request and fault is logged (the console when run as a program).</summary>
    Public Property Log As TextWriter = TextWriter.Null

    ''' <summary>Reads the registry from dataFile; remembers what it hands out in stateFolder.</summary>
    Public Sub New(ByVal dataFile As String, ByVal stateFolder As String)
        Data = XElement.Load(dataFile)
        StateFile = Path.Combine(stateFolder, "WSIELStandIn.state.xml")
        State = If(File.Exists(StateFile), XElement.Load(StateFile), New XElement("State"))
    End Sub

    ''' <summary>The port set in the data file, used when none is given.</summary>
    Public ReadOnly Property DefaultPort() As Integer
        Get
            Return CInt(Data.Element("Service").@Port)
        End Get
    End Property

    Public Sub Start(ByVal port As Integer)
        Listener = New HttpListener
        Listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        Listener.Start()
        Dim worker As New Thread(AddressOf Serve)
        worker.IsBackground = True
        worker.Start()
    End Sub

    Public Sub [Stop]()
        Listener.Close()
    End Sub

    Private Sub Serve()
        Do
            Dim context As HttpListenerContext
            Try
                context = Listener.GetContext()
            Catch ex As Exception
                Exit Do  ' the listener was closed
            End Try
            Reply(context)
        Loop
    End Sub

    ''' <summary>Answers one request: the method's response element, or a SOAP fault with status 500.</summary>
    Private Sub Reply(ByVal context As HttpListenerContext)
        Dim status As Integer = 200
        Dim content As XElement
        Try
            Dim request As XElement
            Using reader As New StreamReader(context.Request.InputStream, Text.Encoding.UTF8)
                request = XElement.Parse(reader.ReadToEnd()).Element(Soap + "Body").Elements().First()
            End Using
            content = Answer(request)
        Catch ex As Exception
            status = 500
            content = New XElement(Soap + "Fault",
                                   New XElement("faultcode", If(TypeOf ex Is RefusedException, "soap:Client", "soap:Server")),
                                   New XElement("faultstring", ex.Message), New XElement("detail"))
            Log.WriteLine("Fault: " & ex.Message)
        End Try
        Dim envelope As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName),
                                     New XElement(Soap + "Body", content))
        Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" & envelope.ToString(SaveOptions.DisableFormatting))
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    Private Function Answer(ByVal request As XElement) As XElement
        Dim method As String = request.Name.LocalName
        Dim arg = Function(name As String) CStr(request.Element(Ns + name))
        Log.WriteLine("{0:s} {1} {2}", Now, method, arg("SSN"))

        Select Case method
            Case "CheckInternetConnection"
                Return Response(method, "CheckInternetConnectionResult", "HOLA")

            Case "IsServiceAvailable"
                Dim service As XElement = Data.Element("Service")
                Dim available As Boolean = CBool(service.@Available) AndAlso arg("SoftwareName") = service.@Software
                Return Response(method, "IsServiceAvailableResult", available,
                                "NotAvailableMessage", If(available, "", service.@MessageEng),
                                "NotAvailableMessageSPA", If(available, "", service.@MessageSpa))

            Case "AuthenticateEmployer", "AuthenticateEmployerAgency"
                ' A refusal is a False result with the ByRef values handed back as they came.
                Dim employer As XElement = Find(arg("SSN"), arg("PIN"))
                Dim agency As Boolean = method = "AuthenticateEmployerAgency"
                If employer IsNot Nothing AndAlso agency = (employer.@CompleteName IsNot Nothing) Then
                    Return Response(method, method & "Result", True, "CompanyName", employer.@Name, "FormType", employer.@FormType,
                                    "UnlockedFlagW2", employer.@UnlockedW2, "UnlockedFlag480", employer.@Unlocked480,
                                    If(agency, "CompleteName", Nothing), employer.@CompleteName)
                End If
                Return Response(method, method & "Result", False, "CompanyName", arg("CompanyName"), "FormType", arg("FormType"),
                                "UnlockedFlagW2", arg("UnlockedFlagW2"), "UnlockedFlag480", arg("UnlockedFlag480"),
                                If(agency, "CompleteName", Nothing), arg("CompleteName"))

            Case "VerifyFilesCreated"
                Dim account As XElement = Registered(arg("SSN"), arg("PIN"))
                Dim created As Boolean = Families(arg("FormType")).All(Function(f) Given(account, f, "Created") <> "")
                Return Response(method, "VerifyFilesCreatedResult", created)

            Case "MarkFilesCreated", "GetControlNumbers_NEW"
                ' Each family of the form type gets its range once; a repeat hands back the same range.
                Dim account As XElement = Registered(arg("SSN"), arg("PIN"))
                For Each family As String In Families(arg("FormType"))
                    Dim given As XElement = Range(account, family)
                    If given.@From Is Nothing Then
                        Dim size As Integer = CInt(Data.Elements("ControlNumbers").First(Function(c) c.@Family = family).@Size)
                        Dim first As Integer = NextNumber("ControlNumbers", family, size)
                        given.SetAttributeValue("From", Format(first, "000000000"))
                        given.SetAttributeValue("To", Format(first + size - 1, "000000000"))
                    End If
                    If method = "MarkFilesCreated" AndAlso given.@Created Is Nothing Then
                        given.SetAttributeValue("Created", XmlConvert.ToString(Now, XmlDateTimeSerializationMode.Local))
                        given.SetAttributeValue("ContactPerson", arg("ContactPerson"))
                        given.SetAttributeValue("ContactPhone", arg("ContactPhone"))
                    End If
                Next
                Save()
                Return Response(method, "CN480From", Given(account, "480", "From"), "CN480To", Given(account, "480", "To"),
                                "CNW2From", Given(account, "W2", "From"), "CNW2To", Given(account, "W2", "To"))

            Case "GetEditInfoFlag"
                Dim account As XElement = Registered(arg("SSN"), arg("PIN"))
                Return Response(method, "GetEditInfoFlagResult", CBool(account.@EditInfo))

            Case "LockEditInfoFlag"
                Registered(arg("SSN"), arg("PIN")).SetAttributeValue("EditInfo", False)
                Save()
                Return Response(method)

            Case "SendElectronicFile"
                Return Response(method, "SendElectronicFileResult", Receive(request.Element(Ns + "efileInfo")))
        End Select
        Throw New RefusedException("Unknown method " & method & ".")
    End Function

    ''' <summary>
    ''' Takes a filing: for each master, counts the detail lines of the form's record type and checks that
    ''' count against the master's TotalRecords. A filing that passes gets the next confirmation number and is
    ''' remembered; one that does not comes back with HasError and the reason.
    ''' </summary>
    Private Function Receive(ByVal info As XElement) As IEnumerable(Of XElement)
        Dim ein As String = CStr(info.Element(Ns + "CompanyIDNumber"))
        Dim employer As XElement = Find(ein, CStr(info.Element(Ns + "EmployerPIN")))
        Dim masters As IEnumerable(Of XElement) = info.Elements(Ns + "FilingMaster").Elements(Ns + "EFileMaster")
        Dim confirmations As New List(Of XElement)
        If Not masters.Any() Then
            masters = {New XElement("EFileMaster")}
        End If
        For Each master As XElement In masters
            Dim formType As String = If(CStr(master.Element(Ns + "FormType")), "")
            Dim record As String = Data.Elements("Form").Where(Function(f) f.@Type = formType).Select(Function(f) f.@Record).FirstOrDefault()
            Dim lines As Integer = master.Elements(Ns + "FilingDetail").Elements(Ns + "EFileDetail").Count()
            Dim records As Integer = master.Elements(Ns + "FilingDetail").Elements(Ns + "EFileDetail").Count(Function(d) CStr(d.Element(Ns + "ElectronicFilingRecord")) = record)
            Dim declared As Integer = If(CType(master.Element(Ns + "TotalRecords"), Integer?), 0)
            Dim problem As String = Nothing
            If employer Is Nothing Then
                problem = "The employer's EIN or PIN is not valid. / El EIN o PIN del patrono no es válido."
            ElseIf lines = 0 Then
                problem = "The electronic file holds no records. / El archivo electrónico no tiene registros."
            ElseIf record Is Nothing Then
                problem = "Form " & formType & " is not accepted by this service. / Este servicio no acepta el formulario " & formType & "."
            ElseIf records <> declared Then
                problem = String.Format("The file holds {0} {1} records but declares {2}. / El archivo tiene {0} registros {1} pero declara {2}.", records, record, declared)
            End If
            Dim number As Integer = 0
            If problem Is Nothing Then
                number = NextNumber("Confirmations", "", 1)
                State.Add(New XElement("Filing", New XAttribute("Confirmation", number), New XAttribute("EIN", ein),
                                       New XAttribute("FormType", formType), New XAttribute("Records", records),
                                       New XAttribute("Lines", lines), New XAttribute("Date", XmlConvert.ToString(Now, XmlDateTimeSerializationMode.Local))))
                Save()
            End If
            confirmations.Add(New XElement(Ns + "EFileConfirmation",
                                           New XElement(Ns + "HasError", problem IsNot Nothing),
                                           New XElement(Ns + "ErrorMessage", If(problem, "")),
                                           New XElement(Ns + "ConfirmationNumber", number),
                                           New XElement(Ns + "DateProcessed", XmlConvert.ToString(Now, XmlDateTimeSerializationMode.Local)),
                                           New XElement(Ns + "FormType", formType),
                                           New XElement(Ns + "TotalRecords", records)))
        Next
        Return confirmations
    End Function

    ''' <summary>The registered employer with this EIN and PIN (the PIN is case sensitive), or Nothing.</summary>
    Private Function Find(ByVal ein As String, ByVal pin As String) As XElement
        Return Data.Elements("Employer").FirstOrDefault(Function(e) e.@EIN = ein AndAlso e.@PIN = pin)
    End Function

    ''' <summary>The remembered account of a registered employer; an unknown EIN or a wrong PIN is a fault.</summary>
    Private Function Registered(ByVal ein As String, ByVal pin As String) As XElement
        Dim employer As XElement = Find(ein, pin)
        If employer Is Nothing Then Throw New RefusedException("The employer's EIN or PIN is not valid. / El EIN o PIN del patrono no es válido.")
        Dim account As XElement = State.Elements("Account").FirstOrDefault(Function(a) a.@EIN = ein)
        If account Is Nothing Then
            account = New XElement("Account", New XAttribute("EIN", ein), New XAttribute("EditInfo", If(employer.@EditInfo, "true")))
            State.Add(account)
        End If
        Return account
    End Function

    ''' <summary>Form type 1 is the 499R-2/W-2c family, 2 the 480 family, 3 both; 0 neither.</summary>
    Private Shared Function Families(ByVal formType As String) As String()
        Select Case CInt(formType)
            Case 1 : Return {"W2"}
            Case 2 : Return {"480"}
            Case 3 : Return {"W2", "480"}
        End Select
        Return {}
    End Function

    ''' <summary>A value of the family's range ("" when none was given yet).</summary>
    Private Shared Function Given(ByVal account As XElement, ByVal family As String, ByVal name As String) As String
        Return If(account.Elements("Range").Where(Function(r) r.@Family = family).Select(Function(r) r.Attribute(name)?.Value).FirstOrDefault(), "")
    End Function

    Private Shared Function Range(ByVal account As XElement, ByVal family As String) As XElement
        Dim given As XElement = account.Elements("Range").FirstOrDefault(Function(r) r.@Family = family)
        If given Is Nothing Then
            given = New XElement("Range", New XAttribute("Family", family))
            account.Add(given)
        End If
        Return given
    End Function

    ''' <summary>Hands out the next number of a counter (its start in the data file) and moves it on by step.</summary>
    Private Function NextNumber(ByVal counter As String, ByVal family As String, ByVal stepBy As Integer) As Integer
        Dim kept As XElement = State.Elements("Next").FirstOrDefault(Function(n) n.@Counter = counter AndAlso n.@Family = family)
        If kept Is Nothing Then
            Dim start As String = Data.Elements(counter).First(Function(c) If(c.@Family, "") = family).@Start
            kept = New XElement("Next", New XAttribute("Counter", counter), New XAttribute("Family", family), New XAttribute("Value", start))
            State.Add(kept)
        End If
        Dim number As Integer = CInt(kept.@Value)
        kept.SetAttributeValue("Value", number + stepBy)
        Return number
    End Function

    Private Sub Save()
        State.Save(StateFile)
    End Sub

    ''' <summary>The method's response element: named values (a Nothing name is left out) in the service's namespace.</summary>
    Private Shared Function Response(ByVal method As String, ByVal ParamArray values() As Object) As XElement
        Dim answer As New XElement(Ns + (method & "Response"))
        For i As Integer = 0 To values.Length - 2 Step 2
            If values(i) IsNot Nothing Then answer.Add(New XElement(Ns + CStr(values(i)), values(i + 1)))
        Next
        Return answer
    End Function

    Private Class RefusedException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

End Class
