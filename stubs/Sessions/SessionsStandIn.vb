' Stand-in for the belviBex session service (belvibex_sessions), which can't be had here. A small HTTP
' server on 127.0.0.1 (System.Net.HttpListener) that answers the RPC/literal SOAP calls of the client
' belvibex_connexions.belvibex_sessions: each call <ns:operation> is answered by
' <ns:operationResponse><return>value</return></ns:operationResponse> in the same namespace.
' belvibex_check answers true (the service is reached); belvibex_a records the connection.
' It is a licence server, so it always refuses: belvibex_w (activation) answers false, and the
' verifications and serial numbers (belvibex_v, belvibex_nungs, belvibex_autov, belvibex_numserie)
' answer -1, which matches no stored key or serial.
' Registration is plain: belvibex_usera keeps the user under the machine id while the server runs,
' belvibex_userv answers 1 once a user is kept (0 before), belvibex_userr answers his fields as
' /id:../email:../nom:../prenom:../fonction:../societe:../End., belvibex_useru updates them by id.
' Start: mono SessionsStandIn.exe --port 8733
Module SessionsStandIn

    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const Refus As String = "-1"

    ' Utilisateurs inscrits, par identifiant machine : id, email, nom, prenom, fonction, societe.
    Private ReadOnly Users As New Dictionary(Of String, String())
    Private ReadOnly Connexions As New List(Of String)

    Sub Main(ByVal Args As String())
        Dim Port As String = "8733"
        If Args.Length >= 2 AndAlso Args(0) = "--port" Then Port = Args(1)
        Dim Listener As New HttpListener
        Listener.Prefixes.Add("http://127.0.0.1:" & Port & "/")
        Listener.Start()
        Console.WriteLine("belvibex_sessions stand-in on http://127.0.0.1:" & Port & "/")
        Do
            Dim Context As HttpListenerContext = Listener.GetContext()
            Try
                Answer(Context)
            Catch ex As Exception
                Console.WriteLine(ex.Message)
                Write(Context, 500, New XElement(XName.Get("Fault", SoapNs), New XElement("faultcode", "soap:Server"), New XElement("faultstring", ex.Message)))
            End Try
        Loop
    End Sub

    Private Sub Answer(ByVal Context As HttpListenerContext)
        Dim Request As XDocument
        Using Reader As New IO.StreamReader(Context.Request.InputStream, Text.Encoding.UTF8)
            Request = XDocument.Parse(Reader.ReadToEnd())
        End Using
        Dim Operation As XElement = Request.Root.Element(XName.Get("Body", SoapNs)).Elements().First()
        Dim P As New Dictionary(Of String, String)
        For Each Param As XElement In Operation.Elements()
            P(Param.Name.LocalName) = Param.Value
        Next
        Console.WriteLine(Operation.Name.LocalName)
        Dim Result As Object
        Select Case Operation.Name.LocalName
            Case "belvibex_check"
                Result = True
            Case "belvibex_a"
                Connexions.Add(String.Join(";", P("u"), P("t"), P("m"), P("v"), P("o"), P("if"), P("sty")))
                Result = True
            Case "belvibex_w"
                Result = False
            Case "belvibex_v", "belvibex_nungs", "belvibex_autov", "belvibex_numserie"
                Result = Refus
            Case "belvibex_userv"
                Result = If(Users.ContainsKey(P("u")), 1, 0)
            Case "belvibex_usera"
                Users(P("u")) = {CStr(Users.Count + 1), P("em"), P("n"), P("p"), P("f"), P("s")}
                Result = True
            Case "belvibex_userr"
                Result = ""
                If Users.ContainsKey(P("u")) Then
                    Dim U As String() = Users(P("u"))
                    Result = "/id:" & U(0) & "/email:" & U(1) & "/nom:" & U(2) & "/prenom:" & U(3) & "/fonction:" & U(4) & "/societe:" & U(5) & "/End."
                End If
            Case "belvibex_useru"
                Result = False
                For Each U As String() In Users.Values
                    If U(0) = P("id") Then
                        U(1) = P("em") : U(2) = P("n") : U(3) = P("p") : U(4) = P("f") : U(5) = P("s")
                        Result = True
                    End If
                Next
            Case Else
                Throw New Exception("Opération inconnue : " & Operation.Name.LocalName)
        End Select
        If TypeOf Result Is Boolean Then Result = If(Result, "true", "false")
        Write(Context, 200, New XElement(XName.Get(Operation.Name.LocalName & "Response", Operation.Name.NamespaceName), New XAttribute(XNamespace.Xmlns + "ns", Operation.Name.NamespaceName), New XElement("return", Result)))
    End Sub

    Private Sub Write(ByVal Context As HttpListenerContext, ByVal Status As Integer, ByVal Content As XElement)
        Dim Envelope As New XElement(XName.Get("Envelope", SoapNs), New XAttribute(XNamespace.Xmlns + "soap", SoapNs), New XElement(XName.Get("Body", SoapNs), Content))
        Dim Bytes As Byte() = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" & Envelope.ToString(SaveOptions.DisableFormatting))
        Context.Response.StatusCode = Status
        Context.Response.ContentType = "text/xml; charset=utf-8"
        Context.Response.ContentLength64 = Bytes.Length
        Context.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
        Context.Response.Close()
    End Sub
End Module
