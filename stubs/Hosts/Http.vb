' HTTP stand-in for the push, SMS (wholesale and broadcast), payment-gateway and DalviVia services.
' Accepted requests are kept in memory, printed to stdout and readable as JSON at
' GET /_records/push|wholesalesms|smsbroadcast|gateway. The gateway declines every payment unless a
' test first calls POST /_gateway/next-paid, which makes only the next payment paid.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.Json.Nodes
Imports System.Threading
Imports Microsoft.Data.Sqlite
Imports <xmlns:soap="http://schemas.xmlsoap.org/soap/envelope/">
Imports <xmlns:d="https://orders.example/OrdersWS/DalviVia/">

''' <summary>
''' Answers HTTP requests on a loopback port. Start stores the database path and runs a background
''' accept loop that hands each client to the thread pool. Talk parses the request and Serve picks a
''' handler by method and path, setting status and content type through its ByRef arguments.
''' Accepted requests fill rec, which Serve files under push, wholesalesms or gateway by path, while
''' the broadcast handler files one record per destination itself. One lock on Records guards both
''' the lists and the next-paid flag. Push counts and SOAP receipts read the SQLite file given to
''' Start, opened read-only.
''' </summary>
Public Module HttpHosts
    Const SoapNs = "https://orders.example/OrdersWS/DalviVia/"
    Private ReadOnly Records As New Dictionary(Of String, List(Of JsonObject)) From {
        {"push", New List(Of JsonObject)}, {"wholesalesms", New List(Of JsonObject)},
        {"smsbroadcast", New List(Of JsonObject)}, {"gateway", New List(Of JsonObject)}}
    Private ReadOnly Plain As New System.Text.Json.JsonSerializerOptions With {.Encoder = System.Text.Encodings.Web.JavaScriptEncoder.UnsafeRelaxedJsonEscaping}
    Private db As String, nextPaid As Boolean, lastID As Integer = 1000

    Public Sub Start(port As Integer, dbPath As String)
        db = dbPath
        Dim l As New TcpListener(IPAddress.Loopback, port)
        l.Start()
        Dim t As New Thread(Sub()
                                Do
                                    Dim cl = l.AcceptTcpClient()
                                    ThreadPool.QueueUserWorkItem(Sub(o) Talk(cl))
                                Loop
                            End Sub) With {.IsBackground = True}
        t.Start()
    End Sub

    ' A minimal HTTP/1.1 server: one request a connection, Content-Length bodies; every answer
    ' closes its connection. It sends no "100 Continue": a client that asks for one sends its body
    ' after its own short wait, while Mono's client, given the 100, now and then waited forever.
    Private Sub Talk(cl As TcpClient)
        cl.ReceiveTimeout = 60000
        Using cl
            Try
                ' Reads go through the buffer, writes straight to the socket's stream.
                Dim s As New BufferedStream(cl.GetStream()), w = cl.GetStream()
                Dim head As New StringBuilder, b As Integer
                Do Until head.ToString().EndsWith(vbCrLf & vbCrLf) AndAlso head.ToString().Trim() <> ""
                    b = s.ReadByte()
                    If b < 0 Then Exit Sub
                    head.Append(ChrW(b))
                Loop
                Dim lines = head.ToString().Trim().Split(vbCrLf), req = lines(0).Split(" "c)
                Dim h As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each ln In lines.Skip(1)
                    If ln.Contains(":") Then h(ln.Substring(0, ln.IndexOf(":")).Trim()) = ln.Substring(ln.IndexOf(":") + 1).Trim()
                Next
                Dim body(CInt(Val(h.GetValueOrDefault("Content-Length"))) - 1) As Byte, got = 0
                Do While got < body.Length
                    b = s.Read(body, got, body.Length - got)
                    If b <= 0 Then Exit Sub
                    got += b
                Loop
                Dim status = 200, type = "application/json", answer As String
                Try
                    answer = Serve(req(0), req(1), h, Encoding.UTF8.GetString(body), status, type)
                Catch ex As Exception
                    status = 500
                    answer = Errors(ex.Message)
                End Try
                Console.WriteLine("HTTP " & req(0) & " " & req(1) & " -> " & status)
                Dim bytes = Encoding.UTF8.GetBytes(answer)
                Send(w, Encoding.ASCII.GetBytes("HTTP/1.1 " & status & " " & CType(status, HttpStatusCode).ToString() & vbCrLf &
                    "Content-Type: " & type & vbCrLf & "Content-Length: " & bytes.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf).Concat(bytes).ToArray())
            Catch ex As IOException
            End Try
        End Using
    End Sub

    Private Sub Send(s As Stream, bytes As Byte())
        s.Write(bytes, 0, bytes.Length)
        s.Flush()
    End Sub

    Private Function Serve(method As String, target As String, h As Dictionary(Of String, String), body As String, ByRef status As Integer, ByRef type As String) As String
        Dim path = target.Split("?"c)(0), query = target.Substring(path.Length).TrimStart("?"c)
        Dim auth = h.GetValueOrDefault("Authorization"), answer As String, rec As JsonObject = Nothing
        Select Case method & " " & path
            Case "POST /api/v1/notifications"
                Dim n As JsonObject = Nothing
                Try
                    n = JsonNode.Parse(body).AsObject()
                Catch
                End Try
                Dim appID = If(n?("app_id")?.ToString(), "")
                status = 400
                If auth Is Nothing OrElse Not auth.StartsWith("Basic ") OrElse auth.Length < 7 Then
                    answer = Errors("Please include a case-sensitive header of Authorization: Basic <YOUR-REST-API-KEY-HERE>.")
                ElseIf n Is Nothing Then
                    answer = Errors("Request body is not valid JSON.")
                ElseIf appID = "" Then
                    answer = Errors("You must include app_id.")
                ElseIf n("contents") Is Nothing Then
                    answer = Errors("Notification contents must not be null for any languages.")
                Else
                    Dim id = Guid.NewGuid().ToString(), count = Recipients(appID)
                    status = 200
                    rec = n
                    rec("id") = id
                    rec("recipients") = count
                    answer = New JsonObject From {{"id", id}, {"recipients", count}}.ToJsonString()
                End If

            Case "POST /api/v2/send-sms.json"
                Dim f = Form(body), key = ""
                Try
                    key = Encoding.UTF8.GetString(Convert.FromBase64String(auth.Substring(6)))
                Catch
                End Try
                If Not key.Contains(":") OrElse Not auth.StartsWith("Basic ") Then
                    status = 401
                    answer = SmsError("AUTH_FAILED", "Invalid authentication credentials")
                ElseIf Text(f, "to") = "" OrElse Text(f, "message") = "" Then
                    status = 400
                    answer = SmsError("FIELD_EMPTY", "Required fields: message, to")
                Else
                    Dim len = Text(f, "message").Length, id = Interlocked.Increment(lastID), parts = If(len <= 160, 1, (len + 152) \ 153)
                    rec = f
                    rec("message_id") = id
                    rec("sms") = parts
                    answer = New JsonObject From {{"message_id", id}, {"send_at", Date.UtcNow.ToString("yyyy-MM-dd HH:mm:ss")},
                        {"recipients", Text(f, "to").Split(","c).Length}, {"sms", parts},
                        {"error", New JsonObject From {{"code", "SUCCESS"}, {"description", "OK"}}}}.ToJsonString()
                End If

            Case "GET /api-adv.php", "POST /api-adv.php"
                Dim q = Form(If(method = "POST", body, query))
                type = "text/plain"
                If Text(q, "username") = "" OrElse Text(q, "password") = "" Then
                    answer = "ERROR: Username or password is incorrect"
                ElseIf Text(q, "to") = "" OrElse Text(q, "message") = "" Then
                    answer = "ERROR: Missing to or message"
                Else
                    answer = ""
                    For Each dest In Text(q, "to").Split(","c)
                        Dim r = JsonNode.Parse(q.ToJsonString()).AsObject(), id = Interlocked.Increment(lastID)
                        r("to") = dest
                        r("id") = id
                        Keep("smsbroadcast", r)
                        answer &= "OK: " & dest & ": " & id & vbLf
                    Next
                End If

            Case "POST /vpcdps"
                Dim f = Form(body), bad = ""
                type = "text/plain"
                For Each k In {"vpc_Version", "vpc_Command", "vpc_AccessCode", "vpc_Merchant", "vpc_Amount", "vpc_MerchTxnRef", "vpc_CardNum", "vpc_CardExp"}
                    If bad = "" AndAlso Text(f, k) = "" Then bad = k
                Next
                If bad = "" AndAlso (Text(f, "vpc_Amount") Like "*[!0-9]*" OrElse Val(Text(f, "vpc_Amount")) = 0) Then bad = "vpc_Amount"
                If bad = "" AndAlso (Text(f, "vpc_CardNum") Like "*[!0-9]*" OrElse Text(f, "vpc_CardNum").Length < 13) Then bad = "vpc_CardNum"
                Dim paid = False, id = Interlocked.Increment(lastID)
                If bad = "" Then
                    SyncLock Records
                        paid = nextPaid
                        nextPaid = False
                    End SyncLock
                End If
                Dim code = If(bad <> "", "7", If(paid, "0", "2"))
                Dim a As New List(Of String)
                For Each k In {"vpc_Version", "vpc_Command", "vpc_Locale", "vpc_Merchant", "vpc_Amount", "vpc_OrderInfo", "vpc_MerchTxnRef"}
                    If f.ContainsKey(k) Then a.Add(k & "=" & Uri.EscapeDataString(Text(f, k)))
                Next
                a.Add("vpc_TxnResponseCode=" & code)
                a.Add("vpc_Message=" & Uri.EscapeDataString(If(bad <> "", "Invalid field: " & bad, If(paid, "Approved", "Declined"))))
                a.Add("vpc_TransactionNo=" & id)
                a.Add("vpc_AcqResponseCode=" & If(paid, "00", "05"))
                a.Add("vpc_CSCResultCode=" & If(Text(f, "vpc_CardSecurityCode") = "", "U", If(paid, "M", "N")))
                If paid Then a.Add("vpc_ReceiptNo=" & Date.UtcNow.ToString("yyMMdd") & id & "&vpc_AuthorizeId=" & (id Mod 1000000).ToString("000000") & "&vpc_BatchNo=" & Date.UtcNow.ToString("yyyyMMdd"))
                answer = String.Join("&", a)
                ' Card details are masked in the record and on stdout.
                Dim card = Text(f, "vpc_CardNum")
                If card.Length > 4 Then f("vpc_CardNum") = New String("x"c, card.Length - 4) & card.Substring(card.Length - 4)
                If f.ContainsKey("vpc_CardSecurityCode") Then f("vpc_CardSecurityCode") = "xxx"
                rec = f
                rec("vpc_TxnResponseCode") = code
                rec("vpc_TransactionNo") = id

            Case "POST /_gateway/next-paid"
                SyncLock Records
                    nextPaid = True
                End SyncLock
                answer = "{""nextPaid"":true}"

            Case "POST /DalviVia_WS.asmx"
                type = "text/xml; charset=utf-8"
                answer = Soap(body, h.GetValueOrDefault("SOAPAction"), status)

            Case Else
                If method = "GET" AndAlso path.StartsWith("/_records/") AndAlso Records.ContainsKey(path.Substring(10)) Then
                    SyncLock Records
                        answer = "[" & String.Join(",", Records(path.Substring(10)).Select(Function(x) x.ToJsonString(Plain))) & "]"
                    End SyncLock
                Else
                    status = 404
                    answer = Errors("Not found: " & method & " " & path)
                End If
        End Select
        If rec IsNot Nothing Then Keep(If(path = "/vpcdps", "gateway", If(path.Contains("sms"), "wholesalesms", "push")), rec)
        Return answer
    End Function

    Private Sub Keep(kind As String, r As JsonObject)
        SyncLock Records
            Records(kind).Add(r)
        End SyncLock
        Console.WriteLine("  " & kind & " " & r.ToJsonString(Plain))
    End Sub

    Private Function Form(s As String) As JsonObject
        Dim o As New JsonObject
        For Each p In s.Split("&"c, StringSplitOptions.RemoveEmptyEntries)
            Dim i = (p & "=").IndexOf("="c)
            o(WebUtility.UrlDecode(p.Substring(0, i))) = WebUtility.UrlDecode(If(i < p.Length, p.Substring(i + 1), ""))
        Next
        Return o
    End Function

    Private Function Text(o As JsonObject, k As String) As String
        Return If(o(k)?.ToString(), "")
    End Function

    Private Function Errors(msg As String) As String
        Return New JsonObject From {{"errors", New JsonArray(CType(msg, JsonNode))}}.ToJsonString()
    End Function

    Private Function SmsError(code As String, msg As String) As String
        Return New JsonObject From {{"error", New JsonObject From {{"code", code}, {"description", msg}}}}.ToJsonString()
    End Function

    Private Function Connect() As SqliteConnection
        Dim cn As New SqliteConnection("Data Source=" & db & ";Mode=ReadOnly")
        cn.Open()
        Return cn
    End Function

    ' Users with push on who signed up at, or ordered from, the store whose app this is.
    Private Function Recipients(appID As String) As Integer
        Try
            Using cn = Connect(), cmd = cn.CreateCommand()
                cmd.CommandText = "select count(*) from users where t_push = 1 and t_show = 1 and (t_storeID in (select t_storeID from inviteStores where t_secret = $a) or t_userID in (select t_customerID from orders where t_storeID in (select t_storeID from inviteStores where t_secret = $a)))"
                cmd.Parameters.AddWithValue("$a", appID)
                Return CInt(cmd.ExecuteScalar())
            End Using
        Catch
            Return 0
        End Try
    End Function

    Private Function Soap(body As String, action As String, ByRef status As Integer) As String
        Dim id As Integer, op As XElement = Nothing, lines As List(Of String)
        Try
            op = XElement.Parse(body).<soap:Body>.Elements().First()
        Catch
        End Try
        status = 500
        If op Is Nothing OrElse action?.Trim(""""c) <> SoapNs & op.Name.LocalName OrElse op.Name.Namespace <> SoapNs OrElse op.Name.LocalName <> "doPrintOrder" Then
            Return Fault("soap:Client", "Server did not recognize the value of HTTP Header SOAPAction: " & action & ".")
        End If
        If Not Integer.TryParse(op.<d:t_orderID>.Value, id) Then Return Fault("soap:Client", "t_orderID is missing or not a number.")
        Try
            lines = PrintOrder(id)
        Catch ex As Exception
            Return Fault("soap:Server", ex.Message)
        End Try
        If lines Is Nothing Then Return Fault("soap:Server", "Order " & id & " was not found.")
        status = 200
        Return "<?xml version=""1.0"" encoding=""utf-8""?>" &
            <soap:Envelope><soap:Body><d:doPrintOrderResponse><d:doPrintOrderResult>
                <%= From l In lines Select <d:string><%= l %></d:string> %>
            </d:doPrintOrderResult></d:doPrintOrderResponse></soap:Body></soap:Envelope>.ToString(SaveOptions.DisableFormatting)
    End Function

    Private Function Fault(code As String, msg As String) As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?>" &
            <soap:Envelope><soap:Body><soap:Fault><faultcode><%= code %></faultcode><faultstring><%= msg %></faultstring><detail/></soap:Fault></soap:Body></soap:Envelope>.ToString(SaveOptions.DisableFormatting)
    End Function

    ' The receipt lines frmMain reads: a six-character tag, then the text. Element 0 is not shown.
    Private Function PrintOrder(id As Integer) As List(Of String)
        Using cn = Connect(), cmd = cn.CreateCommand()
            cmd.CommandText = "select ifnull(s.t_store, ''), o.t_date, ifnull(u.t_name, ''), o.t_delivery, o.t_discount, o.t_deliveryFee, o.t_total, (select t_card from orderPayment where t_orderID = o.t_orderID) from orders o left join stores s on s.t_storeID = o.t_storeID left join users u on u.t_userID = o.t_customerID where o.t_orderID = $id"
            cmd.Parameters.AddWithValue("$id", id)
            Using r = cmd.ExecuteReader()
                If Not r.Read() Then Return Nothing
                Dim money = Function(i As Integer) "$" & If(i < 0 OrElse r.IsDBNull(i), 0, r.GetDouble(i)).ToString("0.00", CultureInfo.InvariantCulture)
                Dim dt = If(r.IsDBNull(1), "", r.GetString(1)), d As Date
                If Date.TryParse(dt, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then dt = d.ToString("dd/MM/yyyy HH:mm", CultureInfo.InvariantCulture)
                Dim pickUp = r.IsDBNull(3) OrElse r.GetInt32(3) = 0
                Dim card = If(r.IsDBNull(7), "", r.GetString(7))
                Dim line = "<BLD3>" & New String("="c, 48)
                Return New List(Of String) From {"<HEAD>" & id, "<BLD2>" & r.GetString(0),
                    "<BLD1>Printed @ " & Date.Now.ToString("dd/MM/yyyy HH:mm", CultureInfo.InvariantCulture), "<EMTY>",
                    "<BLD2>Order #" & id, "<BLD1>Date: " & dt, "<BLD1>Customer: " & r.GetString(2),
                    "<BLD2>" & If(pickUp, "Pick Up", "Delivery"), line,
                    "<BLD1>Discount: " & money(4), "<BLD1>Delivery Fee: " & If(pickUp, money(-1), money(5)),
                    "<BLD2>Total: " & money(6),
                    "<BLD3>Payment: " & If(card = "ACCT", "Cash", If(card = "LOYA", "Loyalty", "Credit Card")), line, "<EMTY>"}
            End Using
        End Using
    End Function
End Module
