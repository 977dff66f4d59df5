' A stand-in for the Salesforce Partner SOAP API (urn:partner.soap.sforce.com), which can't be had
' here. It serves login, query and update over HTTP on 127.0.0.1, for running and testing the
' program: `mono SforceStub.exe PORT`, then the URL setting http://127.0.0.1:PORT/services/Soap/u/31.0.
' Its user and records come from seed.xml beside it and live in memory while it runs.

''' <summary>
''' The Partner API stand-in. login checks the seed's user and opens a session; query and update
''' need that session in the SessionHeader. query takes "SELECT fields FROM object" alone.
''' </summary>
Public Class StubServer

    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly Partner As XNamespace = "urn:partner.soap.sforce.com"
    Private Shared ReadOnly SObject As XNamespace = "urn:sobject.partner.soap.sforce.com"
    Private Shared ReadOnly Xsi As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"

    Private ReadOnly listener As New HttpListener
    Private ReadOnly userName As String
    Private ReadOnly password As String
    Private ReadOnly sessions As New HashSet(Of String)
    ' The field names of each object, as the seed spells them, and its records: field -> value
    ' (Nothing for an empty field).
    Private ReadOnly fieldNames As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly records As New Dictionary(Of String, List(Of Dictionary(Of String, String)))(StringComparer.OrdinalIgnoreCase)

    Public Sub New(ByVal port As Integer, ByVal seedFile As String)
        Dim seed As XElement = XDocument.Load(seedFile).Root
        userName = seed.<user>.@name
        password = seed.<user>.@password
        For Each rec As XElement In seed.Elements.Where(Function(e) e.Name.LocalName <> "user")
            Dim objectName As String = rec.Name.LocalName
            If Not records.ContainsKey(objectName) Then
                records(objectName) = New List(Of Dictionary(Of String, String))
                fieldNames(objectName) = rec.Elements.Select(Function(f) f.Name.LocalName).ToList
            End If
            records(objectName).Add(rec.Elements.ToDictionary(Function(f) f.Name.LocalName, Function(f) If(f.IsEmpty, Nothing, f.Value), StringComparer.OrdinalIgnoreCase))
        Next
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    ''' <summary>The value of a record's field as the stand-in holds it now.</summary>
    Public Function Value(ByVal objectName As String, ByVal id As String, ByVal field As String) As String
        Return FindRecord(objectName, id)(field)
    End Function

    ''' <summary>Starts answering on a background thread.</summary>
    Public Sub Start()
        listener.Start()
        Dim worker As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        worker.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        Do
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception When Not listener.IsListening
                Exit Sub
            End Try
            Dim status As Integer = 200
            Dim reply As XElement
            Try
                reply = Answer(XDocument.Load(context.Request.InputStream), context.Request.Url)
            Catch fault As StubFault
                status = 500
                reply = New XElement(Soap + "Fault",
                    New XElement("faultcode", New XAttribute(XNamespace.Xmlns + "sf", "urn:fault.partner.soap.sforce.com"), "sf:" & fault.Code),
                    New XElement("faultstring", fault.Code & ": " & fault.Message))
            End Try
            Dim envelope As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soapenv", Soap), New XAttribute(XNamespace.Xmlns + "xsi", Xsi),
                                         New XElement(Soap + "Body", reply))
            Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes(envelope.ToString(SaveOptions.DisableFormatting))
            context.Response.StatusCode = status
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.ContentLength64 = bytes.Length
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub

    Private Function Answer(ByVal request As XDocument, ByVal url As Uri) As XElement
        Dim body As XElement = request.Root.Element(Soap + "Body").Elements.First
        Select Case body.Name.LocalName
            Case "login"
                If Not (Child(body, "username") = userName AndAlso Child(body, "password") = password) Then
                    Throw New StubFault("INVALID_LOGIN", "Invalid username, password, security token; or user locked out.")
                End If
                Dim sessionId As String = Guid.NewGuid.ToString("N")
                ' Sessions in this stub never expire and are kept until the process ends, unlike
                ' Salesforce, where an unused session times out.
                sessions.Add(sessionId)
                ' Salesforce's loginResult also carries fields such as userId and userInfo and
                ' points serverUrl at the organisation's own instance. This stub returns only
                ' these two elements, with serverUrl on the request's host under one fixed path.
                Return New XElement(Partner + "loginResponse", New XElement(Partner + "result",
                    New XElement(Partner + "serverUrl", New Uri(url, "/services/Soap/u/31.0/00D000000000001").ToString),
                    New XElement(Partner + "sessionId", sessionId)))
            Case "query"
                CheckSession(request)
                Return New XElement(Partner + "queryResponse", Query(Child(body, "queryString")))
            Case "update"
                CheckSession(request)
                ' Salesforce takes at most 200 records in one update call; this stub takes any
                ' number.
                Return New XElement(Partner + "updateResponse", body.Elements.Where(Function(e) e.Name.LocalName = "sObjects").Select(AddressOf Update))
            Case Else
                Throw New StubFault("UNKNOWN_EXCEPTION", "The stand-in does not serve " & body.Name.LocalName & ".")
        End Select
    End Function

    Private Sub CheckSession(ByVal request As XDocument)
        Dim header As XElement = request.Root.Element(Soap + "Header")
        Dim sessionId As String = If(header Is Nothing, Nothing, header.Descendants.Where(Function(e) e.Name.LocalName = "sessionId").Select(Function(e) e.Value).FirstOrDefault)
        If sessionId Is Nothing OrElse Not sessions.Contains(sessionId) Then
            Throw New StubFault("INVALID_SESSION_ID", "Invalid Session ID found in SessionHeader: Illegal Session")
        End If
    End Sub

    Private Function Query(ByVal soql As String) As XElement
        Dim m As Match = Regex.Match(soql, "^\s*SELECT\s+(.+?)\s+FROM\s+(\w+)\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If Not m.Success Then Throw New StubFault("MALFORMED_QUERY", "The stand-in takes SELECT fields FROM object alone: " & soql)
        Dim objectName As String = m.Groups(2).Value
        If Not records.ContainsKey(objectName) Then Throw New StubFault("INVALID_TYPE", "sObject type '" & objectName & "' is not supported.")
        Dim requested() As String = m.Groups(1).Value.Split(","c).Select(Function(f) f.Trim).ToArray
        Dim unknown As String = requested.FirstOrDefault(Function(f) FieldName(objectName, f) Is Nothing)
        If unknown IsNot Nothing Then Throw New StubFault("INVALID_FIELD", "No such column '" & unknown & "' on entity '" & objectName & "'.")
        Dim fields As List(Of String) = requested.Select(Function(f) FieldName(objectName, f)).ToList

        ' The result holds the records and their count alone: Mono's XmlSerializer, which reads it
        ' in the program, stops at elements before records that its QueryResult does not declare.
        Dim found As List(Of Dictionary(Of String, String)) = records(objectName)
        ' Salesforce returns a large result in batches, with done and queryLocator; this stub
        ' sends every record of the object in a single result.
        Return New XElement(Partner + "result",
            found.Select(Function(rec) New XElement(Partner + "records",
                New XElement(SObject + "type", objectName),
                New XElement(SObject + "Id", rec("Id")),
                fields.Select(Function(f) If(rec(f) Is Nothing, New XElement(SObject + f, New XAttribute(Xsi + "nil", "true")), New XElement(SObject + f, rec(f)))))),
            New XElement(Partner + "size", found.Count))
    End Function

    Private Function Update(ByVal sent As XElement) As XElement
        Dim objectName As String = Child(sent, "type")
        Dim rec As Dictionary(Of String, String) = FindRecord(objectName, Child(sent, "Id"))
        If rec Is Nothing Then Return Failure("INVALID_ID_FIELD", "invalid record id: " & Child(sent, "Id"))

        Dim changes As New Dictionary(Of String, String)
        For Each el As XElement In sent.Elements
            Select Case el.Name.LocalName
                Case "type", "Id"
                Case "fieldsToNull" : changes(el.Value) = Nothing
                Case Else : changes(el.Name.LocalName) = el.Value
            End Select
        Next
        Dim unknown As String = changes.Keys.FirstOrDefault(Function(f) FieldName(objectName, f) Is Nothing)
        If unknown IsNot Nothing Then Return Failure("INVALID_FIELD", "No such column '" & unknown & "' on entity '" & objectName & "'.")
        ' Values are stored as sent, without the type check Salesforce makes, so a text in a
        ' number field is accepted here.
        For Each change As KeyValuePair(Of String, String) In changes
            rec(FieldName(objectName, change.Key)) = change.Value
        Next
        Return New XElement(Partner + "result", New XElement(Partner + "id", rec("Id")), New XElement(Partner + "success", "true"))
    End Function

    Private Function Failure(ByVal statusCode As String, ByVal message As String) As XElement
        Return New XElement(Partner + "result",
            New XElement(Partner + "errors", New XElement(Partner + "message", message), New XElement(Partner + "statusCode", statusCode)),
            New XElement(Partner + "id", New XAttribute(Xsi + "nil", "true")),
            New XElement(Partner + "success", "false"))
    End Function

    Private Function FindRecord(ByVal objectName As String, ByVal id As String) As Dictionary(Of String, String)
        If objectName Is Nothing OrElse Not records.ContainsKey(objectName) Then Return Nothing
        Return records(objectName).Find(Function(r) r("Id") = id)
    End Function

    ' The seed's spelling of a field name, or Nothing when the object has no such field.
    Private Function FieldName(ByVal objectName As String, ByVal name As String) As String
        Return fieldNames(objectName).Find(Function(f) String.Equals(f, name, StringComparison.OrdinalIgnoreCase))
    End Function

    Private Shared Function Child(ByVal parent As XElement, ByVal name As String) As String
        Return parent.Elements.Where(Function(e) e.Name.LocalName = name).Select(Function(e) e.Value).FirstOrDefault
    End Function

    Private Class StubFault
        Inherits Exception
        Public ReadOnly Code As String
        Public Sub New(ByVal code As String, ByVal message As String)
            MyBase.New(message)
            Me.Code = code
        End Sub
    End Class

    Public Shared Sub Main(ByVal args() As String)
        Dim stub As New StubServer(CInt(args(0)), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.xml"))
        stub.Start()
        Console.WriteLine("Salesforce stand-in: URL http://127.0.0.1:" & args(0) & "/services/Soap/u/31.0")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Class
