' Stand-in for the company's SOAP web service, which can't be reached from here. A small console
' program that listens on localhost and serves the one operation the program posts,
' SetQualificationOverride, as SOAP 1.1: it stores each override in memory, prints it with every
' field it received and answers the SetQualificationOverrideResult element the client reads. A
' request without the ApiAuthentication header, for another operation, or with a body it cannot
' read gets a SOAP fault, which the client raises as an exception.
' Usage: ExigoApiService [port]; the port defaults to the one in the program's App.config setting.

Module Program
    Private Const ApiNamespace As String = "http://api.exigo.com/"
    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const InstanceNamespace As String = "http://www.w3.org/2001/XMLSchema-instance"

    Private ReadOnly stored As New List(Of QualificationOverride)

    Private Class QualificationOverride
        Public CustomerID As Integer
        Public OverrideID As Integer
        Public Qualifies As Boolean
        Public PeriodType As Integer?
        Public StartPeriodID As Integer?
        Public EndPeriodID As Integer?
        Public Amount As Decimal
    End Class

    Sub Main(args As String())
        Dim port = If(args.Length > 0, args(0), New Uri(ConfiguredUrl()).Port.ToString())
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://localhost:" & port & "/")
        listener.Start()
        Console.WriteLine("Listening on http://localhost:" & port & "/")
        Do
            Dim context = listener.GetContext()
            Dim answer As String
            Try
                Store(Read(context.Request))
                answer = "<SetQualificationOverrideResult xmlns=""" & ApiNamespace & """><Result /></SetQualificationOverrideResult>"
            Catch ex As Exception
                Console.Error.WriteLine("Refused: " & ex.Message)
                context.Response.StatusCode = 500
                answer = "<soap:Fault><faultcode>soap:Client</faultcode><faultstring>" & Security.SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>"
            End Try
            Dim reply = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SoapNamespace & """><soap:Body>" & answer & "</soap:Body></soap:Envelope>")
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(reply, 0, reply.Length)
            context.Response.Close()
        Loop
    End Sub

    ''' <summary>The service address that the program's own setting names.</summary>
    Private Function ConfiguredUrl() As String
        Dim section = CType(ConfigurationManager.GetSection("applicationSettings/ImportCommissionAdjustments.com.exigo.api.My.MySettings"), ClientSettingsSection)
        Return section.Settings.Get("ImportCommissionAdjustments_com_exigo_api_ExigoApi").Value.ValueXml.InnerText
    End Function

    Private Function Read(request As HttpListenerRequest) As QualificationOverride
        Dim action = If(request.Headers("SOAPAction"), "").Trim(""""c)
        If action <> ApiNamespace & "SetQualificationOverride" Then Throw New InvalidOperationException("The operation '" & action & "' is not served.")
        Dim envelope As New XmlDocument
        envelope.Load(request.InputStream)
        Dim names As New XmlNamespaceManager(envelope.NameTable)
        names.AddNamespace("soap", SoapNamespace)
        names.AddNamespace("api", ApiNamespace)
        If envelope.SelectSingleNode("/soap:Envelope/soap:Header/api:ApiAuthentication", names) Is Nothing Then
            Throw New UnauthorizedAccessException("The ApiAuthentication header is missing.")
        End If
        Dim body = envelope.SelectSingleNode("/soap:Envelope/soap:Body/api:SetQualificationOverrideRequest", names)
        If body Is Nothing Then Throw New FormatException("The body holds no SetQualificationOverrideRequest.")
        Dim field = Function(name As String) As XmlElement
                        Dim element = CType(body.SelectSingleNode("api:" & name, names), XmlElement)
                        If element Is Nothing Then Throw New FormatException("The request has no " & name & ".")
                        Return element
                    End Function
        Dim period = Function(name As String) As Integer?
                         Dim element = field(name)
                         If element.GetAttribute("nil", InstanceNamespace) = "true" Then Return Nothing
                         Return XmlConvert.ToInt32(element.InnerText)
                     End Function
        Return New QualificationOverride With {
            .CustomerID = XmlConvert.ToInt32(field("CustomerID").InnerText),
            .OverrideID = XmlConvert.ToInt32(field("OverrideID").InnerText),
            .Qualifies = XmlConvert.ToBoolean(field("Qualifies").InnerText),
            .PeriodType = period("PeriodType"),
            .StartPeriodID = period("StartPeriodID"),
            .EndPeriodID = period("EndPeriodID"),
            .Amount = XmlConvert.ToDecimal(field("Amount").InnerText)}
    End Function

    Private Sub Store(item As QualificationOverride)
        stored.Add(item)
        Console.WriteLine(String.Format(Globalization.CultureInfo.InvariantCulture,
            "Stored override {0}: customer {1}, override ID {2}, qualifies {3}, period type {4}, start period {5}, end period {6}, amount {7}",
            stored.Count, item.CustomerID, item.OverrideID, item.Qualifies, item.PeriodType, item.StartPeriodID, item.EndPeriodID, item.Amount))
    End Sub
End Module
